Public Class Form1

    ''' <summary>
    ''' Button2 covers Button1 exactly; hiding it on hover uncovers Button1.
    ''' </summary>
    Private Sub Button2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        Button2.Visible = False 'HACE DESAPARECER EL BOTON
    End Sub

    ''' <summary>
    ''' Covers Button1 again once the pointer leaves it.
    ''' </summary>
    Private Sub Button1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button2.Visible = True 'HACE APARECER EL BOTON
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Close() 'CIERRA LA APLICACION
    End Sub
End Class
