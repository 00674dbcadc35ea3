<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ControleParentalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FecharNavegadorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.brwPlayer = New System.Windows.Forms.WebBrowser()
        Me.WMP = New AxWMPLib.AxWindowsMediaPlayer()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ControleParentalToolStripMenuItem, Me.FecharNavegadorToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(640, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'ControleParentalToolStripMenuItem
        '
        Me.ControleParentalToolStripMenuItem.Name = "ControleParentalToolStripMenuItem"
        Me.ControleParentalToolStripMenuItem.Size = New System.Drawing.Size(112, 20)
        Me.ControleParentalToolStripMenuItem.Text = "Controle Parental"
        '
        'FecharNavegadorToolStripMenuItem
        '
        Me.FecharNavegadorToolStripMenuItem.Name = "FecharNavegadorToolStripMenuItem"
        Me.FecharNavegadorToolStripMenuItem.Size = New System.Drawing.Size(112, 20)
        Me.FecharNavegadorToolStripMenuItem.Text = "Fechar navegador"
        '
        'brwPlayer
        '
        Me.brwPlayer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.brwPlayer.Location = New System.Drawing.Point(0, 24)
        Me.brwPlayer.MinimumSize = New System.Drawing.Size(20, 20)
        Me.brwPlayer.Name = "brwPlayer"
        Me.brwPlayer.Size = New System.Drawing.Size(640, 456)
        Me.brwPlayer.TabIndex = 1
        '
        'WMP
        '
        Me.WMP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WMP.Location = New System.Drawing.Point(0, 24)
        Me.WMP.Name = "WMP"
        Me.WMP.Size = New System.Drawing.Size(640, 456)
        Me.WMP.TabIndex = 2
        Me.WMP.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.brwPlayer)
        Me.Controls.Add(Me.WMP)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Skat"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ControleParentalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FecharNavegadorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents brwPlayer As System.Windows.Forms.WebBrowser
    Friend WithEvents WMP As AxWMPLib.AxWindowsMediaPlayer

End Class
