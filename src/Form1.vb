Public Class Form1

    ''' <summary>
    ''' Handles requires Button1 to be declared WithEvents in the designer partial class.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub
End Class
