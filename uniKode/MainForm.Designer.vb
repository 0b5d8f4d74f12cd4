<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MainForm))
        Me.ToolTipMainForm = New System.Windows.Forms.ToolTip(Me.components)
        Me.uiLblVersion = New System.Windows.Forms.LinkLabel
        Me.uiLblButEnter = New System.Windows.Forms.Label
        Me.uiLblButSpace = New System.Windows.Forms.Label
        Me.uiLblButBack = New System.Windows.Forms.Label
        Me.uiLblSetup = New System.Windows.Forms.Label
        Me.uiLblKoma = New System.Windows.Forms.Label
        Me.uiDotExclam = New System.Windows.Forms.Label
        Me.uiLblDot = New System.Windows.Forms.Label
        Me.uiLbl2Dot = New System.Windows.Forms.Label
        Me.uiLblQuestion = New System.Windows.Forms.Label
        Me.uiLblKomaDot = New System.Windows.Forms.Label
        Me.aKeyFrame = New KeyFrame_Hindi.KeyFrame_Hindi
        Me.uiLinkLabel_TV = New System.Windows.Forms.LinkLabel
        Me.uiLinkLabel_Radio = New System.Windows.Forms.LinkLabel
        Me.SuspendLayout()
        '
        'uiLblVersion
        '
        Me.uiLblVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uiLblVersion.Location = New System.Drawing.Point(698, 174)
        Me.uiLblVersion.Name = "uiLblVersion"
        Me.uiLblVersion.Size = New System.Drawing.Size(48, 14)
        Me.uiLblVersion.TabIndex = 1
        Me.uiLblVersion.TabStop = True
        Me.uiLblVersion.Text = "V1.00"
        Me.uiLblVersion.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'uiLblButEnter
        '
        Me.uiLblButEnter.BackColor = System.Drawing.Color.LemonChiffon
        Me.uiLblButEnter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uiLblButEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uiLblButEnter.Location = New System.Drawing.Point(646, 128)
        Me.uiLblButEnter.Name = "uiLblButEnter"
        Me.uiLblButEnter.Size = New System.Drawing.Size(48, 40)
        Me.uiLblButEnter.TabIndex = 13
        Me.uiLblButEnter.Text = "Enter"
        Me.uiLblButEnter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uiLblButSpace
        '
        Me.uiLblButSpace.BackColor = System.Drawing.Color.LemonChiffon
        Me.uiLblButSpace.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uiLblButSpace.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uiLblButSpace.Location = New System.Drawing.Point(532, 128)
        Me.uiLblButSpace.Name = "uiLblButSpace"
        Me.uiLblButSpace.Size = New System.Drawing.Size(56, 40)
        Me.uiLblButSpace.TabIndex = 14
        Me.uiLblButSpace.Text = "Space"
        Me.uiLblButSpace.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uiLblButBack
        '
        Me.uiLblButBack.BackColor = System.Drawing.Color.LemonChiffon
        Me.uiLblButBack.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uiLblButBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uiLblButBack.Location = New System.Drawing.Point(592, 128)
        Me.uiLblButBack.Name = "uiLblButBack"
        Me.uiLblButBack.Size = New System.Drawing.Size(50, 40)
        Me.uiLblButBack.TabIndex = 15
        Me.uiLblButBack.Text = "Back"
        Me.uiLblButBack.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uiLblSetup
        '
        Me.uiLblSetup.BackColor = System.Drawing.Color.Honeydew
        Me.uiLblSetup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uiLblSetup.Location = New System.Drawing.Point(700, 140)
        Me.uiLblSetup.Name = "uiLblSetup"
        Me.uiLblSetup.Size = New System.Drawing.Size(48, 14)
        Me.uiLblSetup.TabIndex = 23
        Me.uiLblSetup.Text = "Setup"
        Me.uiLblSetup.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uiLblKoma
        '
        Me.uiLblKoma.BackColor = System.Drawing.Color.LemonChiffon
        Me.uiLblKoma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uiLblKoma.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uiLblKoma.Location = New System.Drawing.Point(730, 86)
        Me.uiLblKoma.Name = "uiLblKoma"
        Me.uiLblKoma.Size = New System.Drawing.Size(12, 40)
        Me.uiLblKoma.TabIndex = 31
        Me.uiLblKoma.Text = ","
        Me.uiLblKoma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uiDotExclam
        '
        Me.uiDotExclam.BackColor = System.Drawing.Color.LemonChiffon
        Me.uiDotExclam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uiDotExclam.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uiDotExclam.Location = New System.Drawing.Point(694, 86)
        Me.uiDotExclam.Name = "uiDotExclam"
        Me.uiDotExclam.Size = New System.Drawing.Size(14, 40)
        Me.uiDotExclam.TabIndex = 30
        Me.uiDotExclam.Text = "!"
        Me.uiDotExclam.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uiLblDot
        '
        Me.uiLblDot.BackColor = System.Drawing.Color.LemonChiffon
        Me.uiLblDot.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uiLblDot.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uiLblDot.Location = New System.Drawing.Point(672, 86)
        Me.uiLblDot.Name = "uiLblDot"
        Me.uiLblDot.Size = New System.Drawing.Size(12, 40)
        Me.uiLblDot.TabIndex = 29
        Me.uiLblDot.Text = "."
        Me.uiLblDot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uiLbl2Dot
        '
        Me.uiLbl2Dot.BackColor = System.Drawing.Color.LemonChiffon
        Me.uiLbl2Dot.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uiLbl2Dot.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uiLbl2Dot.Location = New System.Drawing.Point(682, 86)
        Me.uiLbl2Dot.Name = "uiLbl2Dot"
        Me.uiLbl2Dot.Size = New System.Drawing.Size(14, 40)
        Me.uiLbl2Dot.TabIndex = 28
        Me.uiLbl2Dot.Text = ":"
        Me.uiLbl2Dot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uiLblQuestion
        '
        Me.uiLblQuestion.BackColor = System.Drawing.Color.LemonChiffon
        Me.uiLblQuestion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uiLblQuestion.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uiLblQuestion.Location = New System.Drawing.Point(706, 86)
        Me.uiLblQuestion.Name = "uiLblQuestion"
        Me.uiLblQuestion.Size = New System.Drawing.Size(14, 40)
        Me.uiLblQuestion.TabIndex = 27
        Me.uiLblQuestion.Text = "?"
        Me.uiLblQuestion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uiLblKomaDot
        '
        Me.uiLblKomaDot.BackColor = System.Drawing.Color.LemonChiffon
        Me.uiLblKomaDot.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uiLblKomaDot.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uiLblKomaDot.Location = New System.Drawing.Point(718, 86)
        Me.uiLblKomaDot.Name = "uiLblKomaDot"
        Me.uiLblKomaDot.Size = New System.Drawing.Size(14, 40)
        Me.uiLblKomaDot.TabIndex = 26
        Me.uiLblKomaDot.Text = ";"
        Me.uiLblKomaDot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aKeyFrame
        '
        Me.aKeyFrame.Dock = System.Windows.Forms.DockStyle.Fill
        Me.aKeyFrame.Location = New System.Drawing.Point(0, 0)
        Me.aKeyFrame.Name = "aKeyFrame"
        Me.aKeyFrame.RollOverSensitive = False
        Me.aKeyFrame.Size = New System.Drawing.Size(754, 190)
        Me.aKeyFrame.TabIndex = 33
        '
        'uiLinkLabel_TV
        '
        Me.uiLinkLabel_TV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uiLinkLabel_TV.Location = New System.Drawing.Point(16, 174)
        Me.uiLinkLabel_TV.Name = "uiLinkLabel_TV"
        Me.uiLinkLabel_TV.Size = New System.Drawing.Size(88, 14)
        Me.uiLinkLabel_TV.TabIndex = 34
        Me.uiLinkLabel_TV.TabStop = True
        Me.uiLinkLabel_TV.Text = "India TV"
        Me.uiLinkLabel_TV.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'uiLinkLabel_Radio
        '
        Me.uiLinkLabel_Radio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uiLinkLabel_Radio.Location = New System.Drawing.Point(340, 174)
        Me.uiLinkLabel_Radio.Name = "uiLinkLabel_Radio"
        Me.uiLinkLabel_Radio.Size = New System.Drawing.Size(88, 14)
        Me.uiLinkLabel_Radio.TabIndex = 35
        Me.uiLinkLabel_Radio.TabStop = True
        Me.uiLinkLabel_Radio.Text = "India Radio"
        Me.uiLinkLabel_Radio.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MainForm
        '
        Me.AutoScale = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(754, 190)
        Me.Controls.Add(Me.uiLinkLabel_Radio)
        Me.Controls.Add(Me.uiLinkLabel_TV)
        Me.Controls.Add(Me.uiLblKoma)
        Me.Controls.Add(Me.uiDotExclam)
        Me.Controls.Add(Me.uiLblDot)
        Me.Controls.Add(Me.uiLbl2Dot)
        Me.Controls.Add(Me.uiLblQuestion)
        Me.Controls.Add(Me.uiLblKomaDot)
        Me.Controls.Add(Me.uiLblSetup)
        Me.Controls.Add(Me.uiLblButBack)
        Me.Controls.Add(Me.uiLblButSpace)
        Me.Controls.Add(Me.uiLblButEnter)
        Me.Controls.Add(Me.uiLblVersion)
        Me.Controls.Add(Me.aKeyFrame)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "uniKode for Tamil  V1.00                                       solmeza Software"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ToolTipMainForm As System.Windows.Forms.ToolTip
    Friend WithEvents uiLblSetup As System.Windows.Forms.Label
    Friend WithEvents uiLblButBack As System.Windows.Forms.Label
    Friend WithEvents uiLblKoma As System.Windows.Forms.Label
    Friend WithEvents uiDotExclam As System.Windows.Forms.Label
    Friend WithEvents uiLblButSpace As System.Windows.Forms.Label
    Friend WithEvents uiLblDot As System.Windows.Forms.Label
    Friend WithEvents uiLbl2Dot As System.Windows.Forms.Label
    Friend WithEvents uiLblQuestion As System.Windows.Forms.Label
    Friend WithEvents uiLblButEnter As System.Windows.Forms.Label
    Friend WithEvents uiLblKomaDot As System.Windows.Forms.Label
    Friend WithEvents aKeyFrame As KeyFrame_Hindi.KeyFrame_Hindi
    Friend WithEvents uiLinkLabel_TV As System.Windows.Forms.LinkLabel
    Friend WithEvents uiLinkLabel_Radio As System.Windows.Forms.LinkLabel
    Friend WithEvents uiLblVersion As System.Windows.Forms.LinkLabel
End Class
