''' <summary>
''' Menu handlers for the main window: one opens the parental-control dialog modally and the other
''' calls FechaBrw.
''' </summary>
Public Class Form1

    Private Sub ControleParentalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControleParentalToolStripMenuItem.Click
        frmconfautocensura.ShowDialog()
        ' Disposing the default instance makes the next use of frmconfautocensura build a new
        ' form, so each click gets a fresh dialog.
        frmconfautocensura.Dispose()
    End Sub

    Private Sub FecharNavegadorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FecharNavegadorToolStripMenuItem.Click
        FechaBrw()
    End Sub
End Class
