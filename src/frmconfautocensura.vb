Option Strict Off
Option Explicit On

Friend Class frmconfautocensura
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Saves a new password only if both new-password fields match and the new one isn't empty.
	''' With no config.ini, the old password is skipped, which is how the first password gets set.
	''' Otherwise the old password must produce the stored value.
	''' </summary>
	Private Sub cmdcensurar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcensurar.Click
        Dim fileconfig As String = My.Application.Info.DirectoryPath & "\config.ini"
        If txtnovasenha.Text = txtsenhaconfirma.Text Then
            If Not FileExists(fileconfig) Then
                If txtnovasenha.Text = "" Then
                    MsgBox("Você deve inserir uma nova senha.", MsgBoxStyle.Exclamation, "Controle Parental")
                Else
                    WriteINI("Configuracoes", "Senha", HashSenha(txtsenhaconfirma.Text), fileconfig)
                    MsgBox("Senha alterada com sucesso!", MsgBoxStyle.Information, "Controle Parental")
                    Me.Close()
                End If
            Else
                Dim guardada As String = ReadINI("Configuracoes", "Senha", fileconfig)
                ' Hashing with the stored value reuses its salt, so the right old password gives
                ' back exactly the stored string. A stored value without a salt is compared as
                ' plain text instead.
                If HashSenha(txtsenhaantiga.Text, guardada) = guardada Then
                    If txtnovasenha.Text = "" Then
                        MsgBox("Você deve inserir uma nova senha.", MsgBoxStyle.Exclamation, "Controle Parental")
                    Else
                        WriteINI("Configuracoes", "Senha", HashSenha(txtsenhaconfirma.Text), fileconfig)
                        MsgBox("Senha alterada com sucesso!", MsgBoxStyle.Information, "Controle Parental")
                        Me.Close()
                    End If
                Else
                    MsgBox("A senha antiga está incorreta.", MsgBoxStyle.Exclamation, "Controle Parental")
                End If
            End If
        Else
            MsgBox("A senha repetida não confere com a senha informada no outro campo.", MsgBoxStyle.Exclamation, "Controle Parental")
        End If
	End Sub
	
	''' <summary>
	''' The old-password field is hidden when config.ini is absent, which matches the click
	''' handler's first-time branch that never reads it.
	''' </summary>
	Private Sub frmconfautocensura_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Load
		
		Dim fileconfig As String = My.Application.Info.DirectoryPath & "\config.ini"
        If Not FileExists(fileconfig) Then
            Label1.Visible = False
            txtsenhaantiga.Visible = False
            lblaviso.Text = "A senha do Controle Parental ainda não foi definida. Crie abaixo uma senha para ativar o recurso."
        End If

	End Sub

    ''' <summary>
    ''' Opening the file for input with file number 1 tests whether it exists. Any error while
    ''' opening it, not only a missing file, returns False.
    ''' </summary>
    Private Function FileExists(ByRef FullFileName As String) As Boolean
        On Error GoTo L0

        FileOpen(1, FullFileName, OpenMode.Input)
        FileClose(1)
        Return True
L0:
        Return False

    End Function

    ' The password is kept as a random salt and its PBKDF2 hash, "salt:hash". Given the stored value
    ' guardada, its salt is used; a guardada with no salt is a password that earlier versions kept in
    ' plain text, and senha is returned as it is to be compared with it.
    Private Function HashSenha(ByVal senha As String, Optional ByVal guardada As String = "") As String
        ' A 17 upper bound makes 18 bytes, and 18 bytes encode to exactly 24 Base64 characters
        ' with no padding.
        Dim salt(17) As Byte
        ' The fresh salt is always made, but when a stored value is given only its 24-character
        ' length is used.
        RandomNumberGenerator.Create().GetBytes(salt)
        Dim sal As String = Convert.ToBase64String(salt)
        If guardada <> "" Then
            ' Len(sal) is 24, so character 25 of a salted stored value must be the colon.
            If Mid(guardada, Len(sal) + 1, 1) <> ":" Then Return senha
            sal = Mid(guardada, 1, Len(sal))
        End If
        ' The salt passed in is the UTF-8 of the Base64 text, not the raw bytes. The 32 derived
        ' bytes give 44 Base64 characters.
        Using pbkdf2 As New Rfc2898DeriveBytes(senha, System.Text.Encoding.UTF8.GetBytes(sal), 100000, HashAlgorithmName.SHA256)
            Return sal & ":" & Convert.ToBase64String(pbkdf2.GetBytes(32))
        End Using
    End Function
End Class
