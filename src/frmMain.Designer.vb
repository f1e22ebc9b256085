<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.btnGerman = New System.Windows.Forms.Button()
		Me.btnFrench = New System.Windows.Forms.Button()
		Me.btnItalian = New System.Windows.Forms.Button()
		Me.btnSpanish = New System.Windows.Forms.Button()
		Me.btnEnglish = New System.Windows.Forms.Button()
		Me.btnExit = New System.Windows.Forms.Button()
		Me.optDX9 = New System.Windows.Forms.RadioButton()
		Me.optDX11 = New System.Windows.Forms.RadioButton()
		Me.btnMoreLanguages = New System.Windows.Forms.Button()
		Me.chkOffline = New System.Windows.Forms.CheckBox()
		Me.pnlMoreLanguages = New System.Windows.Forms.Panel()
		Me.btnNorwegian = New System.Windows.Forms.Button()
		Me.btnSwedish = New System.Windows.Forms.Button()
		Me.btnDanish = New System.Windows.Forms.Button()
		Me.btnPolish = New System.Windows.Forms.Button()
		Me.btnDutch = New System.Windows.Forms.Button()
		Me.btnPortuguese = New System.Windows.Forms.Button()
		Me.pnlMoreLanguages.SuspendLayout()
		Me.SuspendLayout()
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.White
		Me.Label1.Location = New System.Drawing.Point(21, 22)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(329, 33)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "Far Cry 3: Language Selector"
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.White
		Me.Label2.Location = New System.Drawing.Point(23, 55)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(322, 19)
		Me.Label2.TabIndex = 1
		Me.Label2.Text = "Start the game using your preferred language"
		'
		'btnGerman
		'
		Me.btnGerman.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.btnGerman.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.btnGerman.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnGerman.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.btnGerman.Location = New System.Drawing.Point(28, 184)
		Me.btnGerman.Name = "btnGerman"
		Me.btnGerman.Size = New System.Drawing.Size(104, 31)
		Me.btnGerman.TabIndex = 2
		Me.btnGerman.Text = "GERMAN"
		Me.btnGerman.UseVisualStyleBackColor = False
		'
		'btnFrench
		'
		Me.btnFrench.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.btnFrench.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.btnFrench.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnFrench.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.btnFrench.Location = New System.Drawing.Point(138, 184)
		Me.btnFrench.Name = "btnFrench"
		Me.btnFrench.Size = New System.Drawing.Size(104, 31)
		Me.btnFrench.TabIndex = 3
		Me.btnFrench.Text = "FRENCH"
		Me.btnFrench.UseVisualStyleBackColor = False
		'
		'btnItalian
		'
		Me.btnItalian.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.btnItalian.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.btnItalian.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnItalian.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.btnItalian.Location = New System.Drawing.Point(28, 221)
		Me.btnItalian.Name = "btnItalian"
		Me.btnItalian.Size = New System.Drawing.Size(104, 31)
		Me.btnItalian.TabIndex = 4
		Me.btnItalian.Text = "ITALIAN"
		Me.btnItalian.UseVisualStyleBackColor = False
		'
		'btnSpanish
		'
		Me.btnSpanish.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.btnSpanish.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.btnSpanish.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnSpanish.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.btnSpanish.Location = New System.Drawing.Point(138, 221)
		Me.btnSpanish.Name = "btnSpanish"
		Me.btnSpanish.Size = New System.Drawing.Size(104, 31)
		Me.btnSpanish.TabIndex = 5
		Me.btnSpanish.Text = "SPANISH"
		Me.btnSpanish.UseVisualStyleBackColor = False
		'
		'btnEnglish
		'
		Me.btnEnglish.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.btnEnglish.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.btnEnglish.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnEnglish.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.btnEnglish.Location = New System.Drawing.Point(28, 147)
		Me.btnEnglish.Name = "btnEnglish"
		Me.btnEnglish.Size = New System.Drawing.Size(214, 31)
		Me.btnEnglish.TabIndex = 6
		Me.btnEnglish.Text = "ENGLISH"
		Me.btnEnglish.UseVisualStyleBackColor = False
		'
		'btnExit
		'
		Me.btnExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.btnExit.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnExit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.btnExit.Location = New System.Drawing.Point(362, 257)
		Me.btnExit.Name = "btnExit"
		Me.btnExit.Size = New System.Drawing.Size(104, 31)
		Me.btnExit.TabIndex = 7
		Me.btnExit.Text = "EXIT"
		Me.btnExit.UseVisualStyleBackColor = False
		'
		'optDX9
		'
		Me.optDX9.AutoSize = True
		Me.optDX9.BackColor = System.Drawing.Color.Transparent
		Me.optDX9.Checked = True
		Me.optDX9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optDX9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.optDX9.Location = New System.Drawing.Point(28, 112)
		Me.optDX9.Name = "optDX9"
		Me.optDX9.Size = New System.Drawing.Size(76, 17)
		Me.optDX9.TabIndex = 8
		Me.optDX9.Text = "Original DX"
		Me.optDX9.UseVisualStyleBackColor = False
		'
		'optDX11
		'
		Me.optDX11.AutoSize = True
		Me.optDX11.BackColor = System.Drawing.Color.Transparent
		Me.optDX11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optDX11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.optDX11.Location = New System.Drawing.Point(110, 112)
		Me.optDX11.Name = "optDX11"
		Me.optDX11.Size = New System.Drawing.Size(74, 17)
		Me.optDX11.TabIndex = 9
		Me.optDX11.Text = "DirectX 11"
		Me.optDX11.UseVisualStyleBackColor = False
		'
		'btnMoreLanguages
		'
		Me.btnMoreLanguages.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.btnMoreLanguages.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.btnMoreLanguages.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnMoreLanguages.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.btnMoreLanguages.Location = New System.Drawing.Point(28, 257)
		Me.btnMoreLanguages.Name = "btnMoreLanguages"
		Me.btnMoreLanguages.Size = New System.Drawing.Size(214, 31)
		Me.btnMoreLanguages.TabIndex = 10
		Me.btnMoreLanguages.Text = "MORE LANGUAGES (SUBS)"
		Me.btnMoreLanguages.UseVisualStyleBackColor = False
		'
		'chkOffline
		'
		Me.chkOffline.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.chkOffline.Checked = True
		Me.chkOffline.CheckState = System.Windows.Forms.CheckState.Checked
		Me.chkOffline.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.chkOffline.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkOffline.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.chkOffline.Location = New System.Drawing.Point(362, 234)
		Me.chkOffline.Name = "chkOffline"
		Me.chkOffline.Size = New System.Drawing.Size(104, 19)
		Me.chkOffline.TabIndex = 11
		Me.chkOffline.Text = "Offline-mode"
		Me.chkOffline.UseVisualStyleBackColor = False
		'
		'pnlMoreLanguages
		'
		Me.pnlMoreLanguages.BackColor = System.Drawing.Color.Transparent
		Me.pnlMoreLanguages.Controls.Add(Me.btnPortuguese)
		Me.pnlMoreLanguages.Controls.Add(Me.btnDutch)
		Me.pnlMoreLanguages.Controls.Add(Me.btnPolish)
		Me.pnlMoreLanguages.Controls.Add(Me.btnDanish)
		Me.pnlMoreLanguages.Controls.Add(Me.btnSwedish)
		Me.pnlMoreLanguages.Controls.Add(Me.btnNorwegian)
		Me.pnlMoreLanguages.Location = New System.Drawing.Point(27, 147)
		Me.pnlMoreLanguages.Name = "pnlMoreLanguages"
		Me.pnlMoreLanguages.Size = New System.Drawing.Size(215, 105)
		Me.pnlMoreLanguages.TabIndex = 12
		Me.pnlMoreLanguages.Visible = False
		'
		'btnNorwegian
		'
		Me.btnNorwegian.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.btnNorwegian.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.btnNorwegian.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnNorwegian.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.btnNorwegian.Location = New System.Drawing.Point(1, 0)
		Me.btnNorwegian.Name = "btnNorwegian"
		Me.btnNorwegian.Size = New System.Drawing.Size(104, 31)
		Me.btnNorwegian.TabIndex = 6
		Me.btnNorwegian.Text = "NORWEGIAN"
		Me.btnNorwegian.UseVisualStyleBackColor = False
		'
		'btnSwedish
		'
		Me.btnSwedish.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.btnSwedish.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.btnSwedish.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnSwedish.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.btnSwedish.Location = New System.Drawing.Point(111, 0)
		Me.btnSwedish.Name = "btnSwedish"
		Me.btnSwedish.Size = New System.Drawing.Size(104, 31)
		Me.btnSwedish.TabIndex = 7
		Me.btnSwedish.Text = "SWEDISH"
		Me.btnSwedish.UseVisualStyleBackColor = False
		'
		'btnDanish
		'
		Me.btnDanish.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.btnDanish.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.btnDanish.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnDanish.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.btnDanish.Location = New System.Drawing.Point(1, 37)
		Me.btnDanish.Name = "btnDanish"
		Me.btnDanish.Size = New System.Drawing.Size(104, 31)
		Me.btnDanish.TabIndex = 8
		Me.btnDanish.Text = "DANISH"
		Me.btnDanish.UseVisualStyleBackColor = False
		'
		'btnPolish
		'
		Me.btnPolish.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.btnPolish.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.btnPolish.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnPolish.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.btnPolish.Location = New System.Drawing.Point(111, 37)
		Me.btnPolish.Name = "btnPolish"
		Me.btnPolish.Size = New System.Drawing.Size(104, 31)
		Me.btnPolish.TabIndex = 9
		Me.btnPolish.Text = "POLISH"
		Me.btnPolish.UseVisualStyleBackColor = False
		'
		'btnDutch
		'
		Me.btnDutch.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.btnDutch.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.btnDutch.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnDutch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.btnDutch.Location = New System.Drawing.Point(1, 73)
		Me.btnDutch.Name = "btnDutch"
		Me.btnDutch.Size = New System.Drawing.Size(104, 31)
		Me.btnDutch.TabIndex = 10
		Me.btnDutch.Text = "DUTCH"
		Me.btnDutch.UseVisualStyleBackColor = False
		'
		'btnPortuguese
		'
		Me.btnPortuguese.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.btnPortuguese.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.btnPortuguese.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnPortuguese.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.btnPortuguese.Location = New System.Drawing.Point(111, 73)
		Me.btnPortuguese.Name = "btnPortuguese"
		Me.btnPortuguese.Size = New System.Drawing.Size(104, 31)
		Me.btnPortuguese.TabIndex = 11
		Me.btnPortuguese.Text = "PORTUGUESE"
		Me.btnPortuguese.UseVisualStyleBackColor = False
		'
		'frmMain
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
		Me.ClientSize = New System.Drawing.Size(486, 309)
		Me.Controls.Add(Me.pnlMoreLanguages)
		Me.Controls.Add(Me.chkOffline)
		Me.Controls.Add(Me.btnMoreLanguages)
		Me.Controls.Add(Me.optDX11)
		Me.Controls.Add(Me.optDX9)
		Me.Controls.Add(Me.btnExit)
		Me.Controls.Add(Me.btnEnglish)
		Me.Controls.Add(Me.btnSpanish)
		Me.Controls.Add(Me.btnItalian)
		Me.Controls.Add(Me.btnFrench)
		Me.Controls.Add(Me.btnGerman)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmMain"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Far Cry 3: Language Selector by Lakeside Tools"
		Me.pnlMoreLanguages.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents btnGerman As System.Windows.Forms.Button
	Friend WithEvents btnFrench As System.Windows.Forms.Button
	Friend WithEvents btnItalian As System.Windows.Forms.Button
	Friend WithEvents btnSpanish As System.Windows.Forms.Button
	Friend WithEvents btnEnglish As System.Windows.Forms.Button
	Friend WithEvents btnExit As System.Windows.Forms.Button
	Friend WithEvents optDX9 As System.Windows.Forms.RadioButton
	Friend WithEvents optDX11 As System.Windows.Forms.RadioButton
	Friend WithEvents btnMoreLanguages As System.Windows.Forms.Button
	Friend WithEvents chkOffline As System.Windows.Forms.CheckBox
	Friend WithEvents pnlMoreLanguages As System.Windows.Forms.Panel
	Friend WithEvents btnNorwegian As System.Windows.Forms.Button
	Friend WithEvents btnPortuguese As System.Windows.Forms.Button
	Friend WithEvents btnDutch As System.Windows.Forms.Button
	Friend WithEvents btnPolish As System.Windows.Forms.Button
	Friend WithEvents btnDanish As System.Windows.Forms.Button
	Friend WithEvents btnSwedish As System.Windows.Forms.Button

End Class
