' A user control that acts as one key showing a symbol on a label. Pressing the mouse on the label
' tints it Azure and raises ButtonClick with the symbol and its special variant, and releasing or
' leaving restores the stored back color. When RollOverSensitive is set, hovering also tints the
' label and raises RollOver. The Symbol, font and tooltip setters push their values straight onto
' the label.
Option Explicit On
Option Strict On

Public Class KeyButton

    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()
        ' Captures the designer-set label color so MouseUp and MouseLeave have a color to restore
        ' before KeybuttonBackColor is ever assigned. It must come after InitializeComponent,
        ' which creates the label.
        mKeybuttonBackcolor = uiLblCharakter.BackColor
        'Fügen Sie Initialisierungscode nach dem Aufruf von InitializeComponent hinzu.

    End Sub

    ''' <summary>
    ''' This is the resting color; the label itself is Azure only while pressed or hovered.
    ''' </summary>
    Private mKeybuttonBackcolor As System.Drawing.Color

    Public Property KeybuttonBackColor() As Color
        Get
            Return mKeybuttonBackcolor
        End Get
        Set(ByVal Value As Color)
            mKeybuttonBackcolor = Value
            ' Repaints the label at once, even during a press, and the next MouseUp or MouseLeave
            ' restores this new value.
            uiLblCharakter.BackColor = Value
        End Set
    End Property

    Private mRollOverSensitive As Boolean


    Public Property RollOverSensitive() As Boolean
        Get
            Return mRollOverSensitive
        End Get
        Set(ByVal Value As Boolean)
            mRollOverSensitive = Value
        End Set
    End Property

    Public Property SymbolFont() As Font
        Get
            Return uiLblCharakter.Font
        End Get
        Set(ByVal Value As Font)
            uiLblCharakter.Font = Value
        End Set
    End Property


    Private mSymbolSpecial As String = ""

    Public Property SymbolSpecial() As String
        Get
            Return mSymbolSpecial
        End Get
        Set(ByVal Value As String)
            ' Unlike Symbol, this value is never shown on the label and only travels in the two
            ' events.
            mSymbolSpecial = Value
        End Set
    End Property

    Private mSymbol As String = ""

    Public Property Symbol() As String
        Get
            Return mSymbol
        End Get
        Set(ByVal Value As String)
            uiLblCharakter.Text = Value
            mSymbol = Value
        End Set
    End Property


    Private mTooltip As String
    Public Property KeyToolTip() As String
        Get
            Return mTooltip
        End Get
        Set(ByVal Value As String)
            mTooltip = Value
            ToolTip.SetToolTip(uiLblCharakter, Value)
        End Set
    End Property

    Private Sub uiLblCharakter_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles uiLblCharakter.MouseDown
        uiLblCharakter.BackColor = Color.Azure
        ' The event is raised on press, not release, so handlers run while the label is still
        ' tinted.
        RaiseEvent ButtonClick(mSymbol, mSymbolSpecial)
    End Sub
    Private Sub uiLblCharakter_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles uiLblCharakter.MouseUp
        uiLblCharakter.BackColor = mKeybuttonBackcolor
    End Sub
    Private Sub uiLblCharakter_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles uiLblCharakter.MouseLeave
        uiLblCharakter.BackColor = mKeybuttonBackcolor
    End Sub
    Private Sub uiLblCharakter_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles uiLblCharakter.MouseHover
        ' A hover tint is cleared by MouseLeave, since MouseUp only follows a press.
        If mRollOverSensitive Then
            uiLblCharakter.BackColor = Drawing.Color.Azure
            RaiseEvent RollOver(mSymbol, mSymbolSpecial)
        End If
    End Sub


    Public Event ButtonClick(ByVal Symbol As String, ByVal SpecialSymbol As String)
    Public Event RollOver(ByVal Symbol As String, ByVal SpecialSymbol As String)


End Class
