''' <summary>
''' Form class whose load handler and picture-click method are both empty, so showing it runs no
''' code of its own.
''' </summary>
Public Class IXLATOGuide

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub IXLATOGuide_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
