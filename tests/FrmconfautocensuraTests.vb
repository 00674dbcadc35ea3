''' <summary>
''' Drives the password dialog through its three text boxes and its confirm button against a
''' config.ini in the executable's folder. The constructor deletes that file, and xUnit builds a new
''' instance for each test, so every test starts with no password set; WritePassword seeds a
''' plain-text one. Submit fills the old, new and repeated password and clicks through
''' ClickAndClose, which also shuts any modal window the click raises. Each test then checks the
''' file's lines and whether the dialog is still visible.
''' </summary>
Public Class FrmconfautocensuraTests
    Private ReadOnly fileconfig As String = Skat.My.MyProject.Application.Info.DirectoryPath & "\config.ini"

    Public Sub New()
        File.Delete(fileconfig)
    End Sub

    Private Function OpenDialog() As Skat.frmconfautocensura
        Dim dialog = Skat.My.MyProject.Forms.frmconfautocensura
        dialog.Show()
        Return dialog
    End Function

    Private Sub Submit(ByVal dialog As Skat.frmconfautocensura, ByVal antiga As String, ByVal nova As String, ByVal repetida As String)
        dialog.txtsenhaantiga.Text = antiga
        dialog.txtnovasenha.Text = nova
        dialog.txtsenhaconfirma.Text = repetida
        ClickAndClose(dialog.cmdcensurar)
    End Sub

    Private Sub WritePassword(ByVal senha As String)
        File.WriteAllLines(fileconfig, {"[Configuracoes]", "Senha=" & senha})
    End Sub

    <Fact>
    Public Sub FirstPasswordIsWrittenWithoutAskingForAnOldOne()
        Dim dialog = OpenDialog()
        Assert.False(dialog.txtsenhaantiga.Visible)
        Submit(dialog, "", "segredo", "segredo")
        Dim lines = File.ReadAllLines(fileconfig)
        Assert.Equal("[Configuracoes]", lines(0))
        Assert.StartsWith("Senha=", lines(1))
        ' The stored value must not contain the new password as typed.
        Assert.DoesNotContain("segredo", lines(1))
        Assert.False(dialog.Visible)
    End Sub

    <Fact>
    Public Sub PasswordIsChangedWithTheOldOne()
        WritePassword("abc")
        Dim dialog = OpenDialog()
        Assert.True(dialog.txtsenhaantiga.Visible)
        Submit(dialog, "abc", "segredo", "segredo")
        Dim hashed = File.ReadAllLines(fileconfig)
        Assert.NotEqual("Senha=abc", hashed(1))
        Assert.False(dialog.Visible)
        dialog = OpenDialog()
        ' "abc" no longer matches the stored password, so the file must stay exactly as it was.
        Submit(dialog, "abc", "xyz", "xyz")
        Assert.Equal(hashed, File.ReadAllLines(fileconfig))
        Submit(dialog, "segredo", "xyz", "xyz")
        Assert.NotEqual(hashed, File.ReadAllLines(fileconfig))
        Assert.False(dialog.Visible)
    End Sub

    <Fact>
    Public Sub RefusalsLeaveTheFileAsItWasAndTheDialogOpen()
        Dim dialog = OpenDialog()
        ' With no file yet, all-empty input is refused and no file is written.
        Submit(dialog, "", "", "")
        Assert.False(File.Exists(fileconfig))
        WritePassword("abc")
        ' A mismatched repeat, an empty new password and a wrong old password must each be refused
        ' without touching the file.
        Submit(dialog, "abc", "xyz", "xy")
        Submit(dialog, "abc", "", "")
        Submit(dialog, "abd", "xyz", "xyz")
        Assert.Equal({"[Configuracoes]", "Senha=abc"}, File.ReadAllLines(fileconfig))
        Assert.True(dialog.Visible)
        dialog.Close()
    End Sub
End Class
