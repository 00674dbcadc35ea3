<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmconfautocensura
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents txtsenhaantiga As System.Windows.Forms.TextBox
	Public WithEvents txtsenhaconfirma As System.Windows.Forms.TextBox
	Public WithEvents txtnovasenha As System.Windows.Forms.TextBox
	Public WithEvents cmdcensurar As System.Windows.Forms.Button
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents lblaviso As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents Shape1 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmconfautocensura))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtsenhaantiga = New System.Windows.Forms.TextBox
        Me.txtsenhaconfirma = New System.Windows.Forms.TextBox
        Me.txtnovasenha = New System.Windows.Forms.TextBox
        Me.cmdcensurar = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblaviso = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.Shape1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtsenhaantiga
        '
        Me.txtsenhaantiga.AcceptsReturn = True
        Me.txtsenhaantiga.BackColor = System.Drawing.SystemColors.Window
        Me.txtsenhaantiga.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtsenhaantiga.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsenhaantiga.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtsenhaantiga.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtsenhaantiga.Location = New System.Drawing.Point(120, 104)
        Me.txtsenhaantiga.MaxLength = 0
        Me.txtsenhaantiga.Name = "txtsenhaantiga"
        Me.txtsenhaantiga.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtsenhaantiga.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtsenhaantiga.Size = New System.Drawing.Size(105, 20)
        Me.txtsenhaantiga.TabIndex = 1
        '
        'txtsenhaconfirma
        '
        Me.txtsenhaconfirma.AcceptsReturn = True
        Me.txtsenhaconfirma.BackColor = System.Drawing.SystemColors.Window
        Me.txtsenhaconfirma.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtsenhaconfirma.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsenhaconfirma.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtsenhaconfirma.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtsenhaconfirma.Location = New System.Drawing.Point(120, 168)
        Me.txtsenhaconfirma.MaxLength = 0
        Me.txtsenhaconfirma.Name = "txtsenhaconfirma"
        Me.txtsenhaconfirma.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtsenhaconfirma.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtsenhaconfirma.Size = New System.Drawing.Size(105, 20)
        Me.txtsenhaconfirma.TabIndex = 3
        '
        'txtnovasenha
        '
        Me.txtnovasenha.AcceptsReturn = True
        Me.txtnovasenha.BackColor = System.Drawing.SystemColors.Window
        Me.txtnovasenha.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtnovasenha.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnovasenha.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtnovasenha.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtnovasenha.Location = New System.Drawing.Point(120, 136)
        Me.txtnovasenha.MaxLength = 0
        Me.txtnovasenha.Name = "txtnovasenha"
        Me.txtnovasenha.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtnovasenha.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtnovasenha.Size = New System.Drawing.Size(105, 20)
        Me.txtnovasenha.TabIndex = 2
        '
        'cmdcensurar
        '
        Me.cmdcensurar.BackColor = System.Drawing.SystemColors.Control
        Me.cmdcensurar.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdcensurar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcensurar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdcensurar.Location = New System.Drawing.Point(120, 200)
        Me.cmdcensurar.Name = "cmdcensurar"
        Me.cmdcensurar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdcensurar.Size = New System.Drawing.Size(105, 25)
        Me.cmdcensurar.TabIndex = 0
        Me.cmdcensurar.Text = "OK"
        Me.cmdcensurar.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(0, 112)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(70, 14)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Senha antiga"
        '
        'lblaviso
        '
        Me.lblaviso.BackColor = System.Drawing.SystemColors.Control
        Me.lblaviso.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblaviso.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblaviso.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblaviso.Location = New System.Drawing.Point(0, 80)
        Me.lblaviso.Name = "lblaviso"
        Me.lblaviso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblaviso.Size = New System.Drawing.Size(233, 49)
        Me.lblaviso.TabIndex = 7
        Me.lblaviso.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(8, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(146, 57)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Aqui você pode definir uma senha para os canais considerados inapropriados para me" & _
            "nores de idade."
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(160, 8)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(65, 62)
        Me.Image1.TabIndex = 9
        Me.Image1.TabStop = False
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.SystemColors.Window
        Me.Shape1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.Location = New System.Drawing.Point(0, 0)
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Size = New System.Drawing.Size(233, 73)
        Me.Shape1.TabIndex = 10
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(0, 176)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(101, 14)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Repetir nova senha"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(0, 144)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(65, 14)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Nova senha"
        '
        'frmconfautocensura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(234, 230)
        Me.Controls.Add(Me.txtsenhaantiga)
        Me.Controls.Add(Me.txtsenhaconfirma)
        Me.Controls.Add(Me.txtnovasenha)
        Me.Controls.Add(Me.cmdcensurar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblaviso)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Image1)
        Me.Controls.Add(Me.Shape1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmconfautocensura"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Controle Parental"
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
