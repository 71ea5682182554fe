''' <summary>
''' Drives Form1 and its generated application object through public controls and, via reflection,
''' protected members. The tests check the startup form, the stacking and hover swap of the two
''' buttons, closing by click, and where the labels sit over the painted rectangles as the form
''' scales.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Finds a protected or other non-public instance method by name on the runtime type and
    ''' invokes it. A name missing there gives Nothing from GetMethod, so the call fails with an
    ''' exception rather than an assertion.
    ''' </summary>
    Private Shared Function CallProtected(target As Object, name As String, ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, args)
    End Function

    <Fact>
    Public Sub StartMakesForm1TheMainForm()
        Dim app = Activator.CreateInstance(GetType(Form1).Assembly.GetType("EVIDENCIA13.My.MyApplication"))
        ' get_MainForm is the getter of the protected MainForm property, which OnCreateMainForm
        ' sets.
        CallProtected(app, "OnCreateMainForm")
        Assert.IsType(Of Form1)(CallProtected(app, "get_MainForm"))
    End Sub

    <Fact>
    Public Sub OpensWithButton2OverButton1()
        Using f As New Form1()
            Dim button1 = f.Controls("Button1"), button2 = f.Controls("Button2")
            Assert.Equal(button1.Bounds, button2.Bounds)
            ' A lower child index is higher in z-order, so Button2 paints over Button1.
            Assert.True(f.Controls.GetChildIndex(button2) < f.Controls.GetChildIndex(button1))
        End Using
    End Sub

    <Fact>
    Public Sub HoverUncoversButton1AndLeavingCoversItAgain()
        Using f As New Form1()
            f.Show()
            CallProtected(f.Controls("Button2"), "OnMouseEnter", EventArgs.Empty)
            Assert.False(f.Controls("Button2").Visible)
            ' Leave is raised on Button1 because hiding Button2 leaves the pointer over Button1.
            CallProtected(f.Controls("Button1"), "OnMouseLeave", EventArgs.Empty)
            Assert.True(f.Controls("Button2").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ClickOnButton1ClosesTheForm()
        ' No Using block: closing a shown modeless form disposes it, which is what the assertion
        ' checks.
        Dim f As New Form1()
        f.Show()
        CType(f.Controls("Button1"), Button).PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub EachLabelSitsOnItsFilledRectangleAsTheFormScales()
        Using f As New Form1()
            Dim shapes = CType(f.Controls("ShapeContainer1"), ShapeContainer)
            For Each factor As Single In {1, 2}
                ' Scale is cumulative, so factors 1 then 2 give total scales of 1 and 2.
                f.Scale(New SizeF(factor, factor))
                Using picture As New Bitmap(shapes.Width, shapes.Height)
                    shapes.DrawToBitmap(picture, shapes.ClientRectangle)
                    For Each label In {f.Controls("Label1"), f.Controls("Label2")}
                        ' Checks a point 2 pixels left of the label's top-left corner, for example
                        ' (48, 30) for a label at (50, 30).
                        Dim corner = label.Location - New Size(2, 0)
                        Assert.Contains(shapes.Shapes, Function(s) New Rectangle(s.Location, s.Size).Contains(corner))
                        Assert.Equal(SystemColors.ActiveCaptionText.ToArgb(), picture.GetPixel(corner.X, corner.Y).ToArgb())
                    Next
                    ' Pixel (1, 1) is expected to lie outside every filled rectangle.
                    Assert.NotEqual(SystemColors.ActiveCaptionText.ToArgb(), picture.GetPixel(1, 1).ToArgb())
                End Using
            Next
        End Using
    End Sub
End Class
