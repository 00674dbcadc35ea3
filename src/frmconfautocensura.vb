Option Strict Off
Option Explicit On

Friend Class frmconfautocensura
	Inherits System.Windows.Forms.Form
	
	Private Sub cmdcensurar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcensurar.Click
        Dim fileconfig As String = My.Application.Info.DirectoryPath & "\config.ini"
        Dim existe As Boolean = FileExists(fileconfig)
        If txtnovasenha.Text = txtsenhaconfirma.Text Then
            If existe = False Then
                If txtnovasenha.Text = "" Then
                    MsgBox("Você deve inserir uma nova senha.", MsgBoxStyle.Exclamation, "Controle Parental")
                Else
                    fileconfig = My.Application.Info.DirectoryPath & "\config.ini"
                    WriteINI("Configuracoes", "Senha", txtsenhaconfirma.Text, fileconfig)
                    MsgBox("Senha alterada com sucesso!", MsgBoxStyle.Information, "Controle Parental")
                    Me.Close()
                End If
            Else
                If txtsenhaantiga.Text = ReadINI("Configuracoes", "Senha", fileconfig) Then
                    If txtnovasenha.Text = "" Then
                        MsgBox("Você deve inserir uma nova senha.", MsgBoxStyle.Exclamation, "Controle Parental")
                    Else
                        WriteINI("Configuracoes", "Senha", txtsenhaconfirma.Text, fileconfig)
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
	
	Private Sub frmconfautocensura_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Load
		
		Dim fileconfig As String = My.Application.Info.DirectoryPath & "\config.ini"
		Dim existe As Boolean = FileExists(fileconfig)
        If existe = False Then
            Label1.Visible = False
            txtsenhaantiga.Visible = False
            lblaviso.Text = "A senha do Controle Parental ainda não foi definida. Crie abaixo uma senha para ativar o recurso."
        End If

	End Sub

    Private Function FileExists(ByRef FullFileName As String) As Boolean
        On Error GoTo L0

        FileOpen(1, FullFileName, OpenMode.Input)
        FileClose(1)
        Return True
L0:
        Return False

    End Function
End Class
