Public Class Setup

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub uiLblOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uicmdOk.Click

        ' These stored strings must match the ones Setup_Load compares against exactly, or the
        ' choice reverts on the next load.
        If Not RadioButtonSendkey.Checked Then
            RegValue_Set(RegRoot.HKLM, RegKey_ThisSoftware, "Method", "Copy-Paste")
        Else
            RegValue_Set(RegRoot.HKLM, RegKey_ThisSoftware, "Method", "Send-It")
        End If

        If RadioButtonClick.Checked Then RegValue_Set(RegRoot.HKLM, RegKey_ThisSoftware, "Input", "Click") Else RegValue_Set(RegRoot.HKLM, RegKey_ThisSoftware, "Input", "RollOver")

        ' Closing a dialog shown modally only hides it, which keeps this instance for reuse. Load
        ' runs only on the first show, so later shows keep the current buttons rather than reading
        ' the registry again. (Setting Visible to False instead leaves the main window disabled
        ' under Mono.)
        Me.Close()


    End Sub


    Private Sub Setup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any value but "Send-It", including an empty string from a failed read, selects
        ' copy-paste and overrides the designer default.
        If uniKode.RegValue_Read(RegRoot.HKLM, RegKey_ThisSoftware, "Method") = "Send-It" Then
            RadioButtonSendkey.Checked = True
            RadioButtonCopyPaste.Checked = False
        Else
            RadioButtonSendkey.Checked = False
            RadioButtonCopyPaste.Checked = True
        End If

        ' Likewise, anything but "Click" selects roll-over.
        If uniKode.RegValue_Read(RegRoot.HKLM, RegKey_ThisSoftware, "Input") = "Click" Then
            RadioButtonClick.Checked = True
            RadioButtonRollOver.Checked = False

        Else
            RadioButtonClick.Checked = False
            RadioButtonRollOver.Checked = True
        End If

    End Sub

    Private Sub uiCmdcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uiCmdcancel.Click
        Me.Close()
    End Sub

    Private Sub LinkLabelWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelWebsite.LinkClicked
        Process.Start("iexplore.exe", _
                      WebPageLink)
    End Sub


End Class
