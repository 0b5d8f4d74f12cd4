Option Explicit On
Option Strict On

Partial Class KeyButton
    Inherits System.Windows.Forms.UserControl

    'MustOverride wird vom UserControl überschrieben und von der Komponentenliste entfernt, um Dispose(disposing As Boolean) zu überschreiben.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents uiLblCharakter As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(KeyButton))
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.uiLblCharakter = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'uiLblCharakter
        '
        Me.uiLblCharakter.AccessibleDescription = resources.GetString("uiLblCharakter.AccessibleDescription")
        Me.uiLblCharakter.AccessibleName = resources.GetString("uiLblCharakter.AccessibleName")
        Me.uiLblCharakter.Anchor = CType(resources.GetObject("uiLblCharakter.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.uiLblCharakter.AutoSize = CType(resources.GetObject("uiLblCharakter.AutoSize"), Boolean)
        Me.uiLblCharakter.BackColor = System.Drawing.Color.LemonChiffon
        Me.uiLblCharakter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uiLblCharakter.Dock = CType(resources.GetObject("uiLblCharakter.Dock"), System.Windows.Forms.DockStyle)
        Me.uiLblCharakter.Enabled = CType(resources.GetObject("uiLblCharakter.Enabled"), Boolean)
        Me.uiLblCharakter.Font = CType(resources.GetObject("uiLblCharakter.Font"), System.Drawing.Font)
        Me.uiLblCharakter.Image = CType(resources.GetObject("uiLblCharakter.Image"), System.Drawing.Image)
        Me.uiLblCharakter.ImageAlign = CType(resources.GetObject("uiLblCharakter.ImageAlign"), System.Drawing.ContentAlignment)
        Me.uiLblCharakter.ImageIndex = CType(resources.GetObject("uiLblCharakter.ImageIndex"), Integer)
        Me.uiLblCharakter.ImeMode = CType(resources.GetObject("uiLblCharakter.ImeMode"), System.Windows.Forms.ImeMode)
        Me.uiLblCharakter.Location = CType(resources.GetObject("uiLblCharakter.Location"), System.Drawing.Point)
        Me.uiLblCharakter.Name = "uiLblCharakter"
        Me.uiLblCharakter.RightToLeft = CType(resources.GetObject("uiLblCharakter.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.uiLblCharakter.Size = CType(resources.GetObject("uiLblCharakter.Size"), System.Drawing.Size)
        Me.uiLblCharakter.TabIndex = CType(resources.GetObject("uiLblCharakter.TabIndex"), Integer)
        Me.uiLblCharakter.Text = resources.GetString("uiLblCharakter.Text")
        Me.uiLblCharakter.TextAlign = CType(resources.GetObject("uiLblCharakter.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.uiLblCharakter, resources.GetString("uiLblCharakter.ToolTip"))
        Me.uiLblCharakter.Visible = CType(resources.GetObject("uiLblCharakter.Visible"), Boolean)
        '
        'KeyButton
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.Add(Me.uiLblCharakter)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ToolTipButton"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.ToolTip.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.ResumeLayout(False)

    End Sub

End Class
