<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests

    <Fact>
    Public Sub FecharNavegadorHidesTheWebPlayerAndShowsTheMediaPlayer()
        ' My.Forms hands back one shared default instance, so both tests drive the same Form1;
        ' parallel test runs are turned off for that reason.
        Dim main = Skat.My.MyProject.Forms.Form1
        main.Show()
        main.FecharNavegadorToolStripMenuItem.PerformClick()
        Assert.False(main.brwPlayer.Visible)
        Assert.True(main.WMP.Visible)
        main.Close()
    End Sub

    <Fact>
    Public Sub ControleParentalOpensAFreshPasswordDialogEachTime()
        Dim main = Skat.My.MyProject.Forms.Form1
        main.Show()
        Dim first = ClickAndClose(main.ControleParentalToolStripMenuItem)
        Assert.IsType(Of Skat.frmconfautocensura)(first)
        ' This holds only because the click handler disposes the dialog after ShowDialog returns.
        Assert.NotSame(first, ClickAndClose(main.ControleParentalToolStripMenuItem))
        main.Close()
    End Sub
End Class
