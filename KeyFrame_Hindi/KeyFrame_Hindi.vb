''' <summary>
''' A user control that works as an on-screen keyboard of 61 buttons, KeyButton1 to KeyButton61,
''' each showing one Tamil-script character (independent vowels, consonants, vowel signs, a sign at
''' KeyButton49, digits and number signs). The constructor builds the designer controls and then
''' gives each button its symbol and tooltip. Clicks from every button go to one shared handler, and
''' rollovers to another. Each handler stores the chosen character and then raises an event with no
''' arguments, so a host must read Symbol from inside its KeyPressed or RollOver handler.
''' RollOverSensitive is pushed down to every button and also decides whether rollovers are reported
''' at all.
''' </summary>
Public Class KeyFrame_Hindi
    'Interface to use this Control
    'event if key is pressed

    Private mCharakter As String = ""
    ''' <summary>
    ''' Starts False, so rollovers are ignored until the host sets RollOverSensitive to True.
    ''' </summary>
    Private mRollOverSensitive = False
    ''' <summary>
    ''' Neither event carries data; listeners fetch the character through Symbol, which has already
    ''' been updated when the event fires.
    ''' </summary>
    Public Event RollOver()
    Public Event KeyPressed()

    ''' <summary>
    ''' InitializeComponent must run before SetKeyValue, because it creates the KeyButton fields
    ''' that SetKeyValue writes to; swapping the calls would hit unassigned buttons.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'set ph_labels
        SetKeyValue()
    End Sub

    ''' <summary>
    ''' Setting this keeps the control's own flag and each child button's flag the same; reading it
    ''' returns only the control's copy.
    ''' </summary>
    Public Property RollOverSensitive() As Boolean
        Get
            Return mRollOverSensitive
        End Get
        Set(ByVal Value As Boolean)
            mRollOverSensitive = Value
            ' Every direct child of the control must be a KeyButton, because the loop converts
            ' each control to that type; a child of any other type would raise an invalid-cast
            ' error here.
            For Each MyButton As KeyButton.KeyButton In Me.Controls
                MyButton.RollOverSensitive = mRollOverSensitive
            Next
        End Set
    End Property
    ''' <summary>
    ''' Holds the last character taken from a click or an accepted rollover, and is an empty string
    ''' until the first one.
    ''' </summary>
    Public ReadOnly Property Symbol() As Object
        Get
            Return mCharakter
        End Get
    End Property
    ''' <summary>
    ''' Pairs each button with its character and tooltip text; some tooltips give a reading of the
    ''' character, and for KeyButton19 through KeyButton49 the tooltip is set to an empty string.
    ''' </summary>
    Private Sub SetKeyValue()
        KeyButton1.Symbol = "ஂ"
        KeyButton1.KeyToolTip = "anousvara"
        KeyButton2.Symbol = "ஃ"
        KeyButton2.KeyToolTip = "visarga"
        KeyButton3.Symbol = "அ"
        KeyButton3.KeyToolTip = "a"
        KeyButton4.Symbol = "ஆ"
        KeyButton4.KeyToolTip = "â"
        KeyButton5.Symbol = "இ"
        KeyButton5.KeyToolTip = "i"
        KeyButton6.Symbol = "ஈ"
        KeyButton6.KeyToolTip = "î"
        KeyButton7.Symbol = "உ"
        KeyButton7.KeyToolTip = "ou"
        KeyButton8.Symbol = "ஊ"
        KeyButton8.KeyToolTip = "oû"
        KeyButton9.Symbol = "எ"
        KeyButton9.KeyToolTip = "é"
        KeyButton10.Symbol = "ஏ"
        KeyButton10.KeyToolTip = "ê"
        KeyButton11.Symbol = "ஐ"
        KeyButton11.KeyToolTip = "aï"
        KeyButton12.Symbol = "ஒ"
        KeyButton12.KeyToolTip = "o"
        KeyButton13.Symbol = "ஓ"
        KeyButton13.KeyToolTip = "ô"
        KeyButton14.Symbol = "ஔ"
        KeyButton14.KeyToolTip = "aou"
        KeyButton15.Symbol = "க"
        KeyButton15.KeyToolTip = "ka"
        KeyButton16.Symbol = "ங"
        KeyButton16.KeyToolTip = "nga"
        KeyButton17.Symbol = "ச"
        KeyButton17.KeyToolTip = "cha"
        KeyButton18.Symbol = "ஜ"
        KeyButton18.KeyToolTip = "ja"
        KeyButton19.Symbol = "ஞ"
        KeyButton19.KeyToolTip = ""
        KeyButton20.Symbol = "ட"
        KeyButton20.KeyToolTip = ""
        KeyButton21.Symbol = "ண"
        KeyButton21.KeyToolTip = ""
        KeyButton22.Symbol = "த"
        KeyButton22.KeyToolTip = ""
        KeyButton23.Symbol = "ந"
        KeyButton23.KeyToolTip = ""
        KeyButton24.Symbol = "ன"
        KeyButton24.KeyToolTip = ""
        KeyButton25.Symbol = "ப"
        KeyButton25.KeyToolTip = ""
        KeyButton26.Symbol = "ம"
        KeyButton26.KeyToolTip = ""
        KeyButton27.Symbol = "ய"
        KeyButton27.KeyToolTip = ""
        KeyButton28.Symbol = "ர"
        KeyButton28.KeyToolTip = ""
        KeyButton29.Symbol = "ற"
        KeyButton29.KeyToolTip = ""
        KeyButton30.Symbol = "ல"
        KeyButton30.KeyToolTip = ""
        KeyButton31.Symbol = "ள"
        KeyButton31.KeyToolTip = ""
        KeyButton32.Symbol = "ழ"
        KeyButton32.KeyToolTip = ""
        KeyButton33.Symbol = "வ"
        KeyButton33.KeyToolTip = ""
        KeyButton34.Symbol = "ஷ"
        KeyButton34.KeyToolTip = ""
        KeyButton35.Symbol = "ஸ"
        KeyButton35.KeyToolTip = ""
        KeyButton36.Symbol = "ஹ"
        KeyButton36.KeyToolTip = ""
        KeyButton37.Symbol = "ா"
        KeyButton37.KeyToolTip = ""
        KeyButton38.Symbol = "ி"
        KeyButton38.KeyToolTip = ""
        KeyButton39.Symbol = "ீ"
        KeyButton39.KeyToolTip = ""
        KeyButton40.Symbol = "ு"
        KeyButton40.KeyToolTip = ""
        KeyButton41.Symbol = "ூ"
        KeyButton41.KeyToolTip = ""
        KeyButton42.Symbol = "ெ"
        KeyButton42.KeyToolTip = ""
        KeyButton43.Symbol = "ே"
        KeyButton43.KeyToolTip = ""
        KeyButton44.Symbol = "ை"
        KeyButton44.KeyToolTip = ""
        KeyButton45.Symbol = "ொ"
        KeyButton45.KeyToolTip = ""
        KeyButton46.Symbol = "ோ"
        KeyButton46.KeyToolTip = ""
        KeyButton47.Symbol = "ௌ"
        KeyButton47.KeyToolTip = ""
        KeyButton48.Symbol = "்"
        KeyButton48.KeyToolTip = ""
        KeyButton49.Symbol = "ௗ"
        KeyButton49.KeyToolTip = ""
        ' The digit signs get tooltips with their numeric value, for example KeyButton50 shows "1"
        ' and KeyButton61 shows "1000".
        KeyButton50.Symbol = "௧"
        KeyButton50.KeyToolTip = "1"
        KeyButton51.Symbol = "௨"
        KeyButton51.KeyToolTip = "2"
        KeyButton52.Symbol = "௩"
        KeyButton52.KeyToolTip = "3"
        KeyButton53.Symbol = "௪"
        KeyButton53.KeyToolTip = "4"
        KeyButton54.Symbol = "௫"
        KeyButton54.KeyToolTip = "5"
        KeyButton55.Symbol = "௬"
        KeyButton55.KeyToolTip = "6"
        KeyButton56.Symbol = "௭"
        KeyButton56.KeyToolTip = "7"
        KeyButton57.Symbol = "௮"
        KeyButton57.KeyToolTip = "8"
        KeyButton58.Symbol = "௯"
        KeyButton58.KeyToolTip = "9"
        KeyButton59.Symbol = "௰"
        KeyButton59.KeyToolTip = "10"
        KeyButton60.Symbol = "௱"
        KeyButton60.KeyToolTip = "100"
        KeyButton61.Symbol = "௲"
        KeyButton61.KeyToolTip = "1000"
    End Sub

    ''' <summary>
    ''' Shared click handler for all 61 buttons; the order of the Handles list does not matter,
    ''' since every button is treated the same way.
    ''' </summary>
    Private Sub KeyButton_ButtonClick(ByVal Symbol As String, ByVal SpecialSymbol As String) Handles _
    KeyButton1.ButtonClick, KeyButton2.ButtonClick, KeyButton3.ButtonClick, KeyButton4.ButtonClick, KeyButton5.ButtonClick, _
    KeyButton6.ButtonClick, KeyButton7.ButtonClick, KeyButton8.ButtonClick, KeyButton9.ButtonClick, KeyButton10.ButtonClick, _
    KeyButton11.ButtonClick, KeyButton12.ButtonClick, KeyButton13.ButtonClick, KeyButton14.ButtonClick, KeyButton15.ButtonClick, _
    KeyButton16.ButtonClick, KeyButton17.ButtonClick, KeyButton18.ButtonClick, KeyButton19.ButtonClick, KeyButton20.ButtonClick, _
    KeyButton21.ButtonClick, KeyButton22.ButtonClick, KeyButton23.ButtonClick, KeyButton24.ButtonClick, KeyButton25.ButtonClick, _
    KeyButton26.ButtonClick, KeyButton27.ButtonClick, KeyButton28.ButtonClick, KeyButton29.ButtonClick, KeyButton30.ButtonClick, _
    KeyButton31.ButtonClick, KeyButton32.ButtonClick, KeyButton33.ButtonClick, KeyButton34.ButtonClick, KeyButton35.ButtonClick, _
    KeyButton36.ButtonClick, KeyButton37.ButtonClick, KeyButton38.ButtonClick, KeyButton39.ButtonClick, KeyButton40.ButtonClick, _
    KeyButton41.ButtonClick, KeyButton42.ButtonClick, KeyButton46.ButtonClick, KeyButton43.ButtonClick, KeyButton44.ButtonClick, _
     KeyButton45.ButtonClick, KeyButton47.ButtonClick, KeyButton48.ButtonClick, KeyButton49.ButtonClick, KeyButton50.ButtonClick, _
     KeyButton51.ButtonClick, KeyButton52.ButtonClick, KeyButton61.ButtonClick, KeyButton53.ButtonClick, KeyButton54.ButtonClick, _
      KeyButton55.ButtonClick, KeyButton56.ButtonClick, KeyButton57.ButtonClick, KeyButton58.ButtonClick, KeyButton59.ButtonClick, _
      KeyButton60.ButtonClick
        ' A non-empty SpecialSymbol wins over Symbol, and only its last character is kept, so a
        ' value of "xy" would store "y". VB string comparison treats Nothing as equal to "", so a
        ' Nothing SpecialSymbol falls through to the Else branch.
        If SpecialSymbol <> "" Then
            'special character
            mCharakter = Strings.Right(SpecialSymbol, 1)
        Else
            ' With no special symbol, the button's own character is used whole, even if it is
            ' longer than one character.
            mCharakter = Symbol
        End If
        ' Raised only after mCharakter is set, so Symbol already holds this click's character when
        ' listeners run.
        RaiseEvent KeyPressed()
    End Sub

    ''' <summary>
    ''' Same selection logic as the click handler, but reached by hovering, and only acted on when
    ''' rollover sensitivity is on.
    ''' </summary>
    Private Sub KeyButton_RollOver(ByVal Symbol As String, ByVal SpecialSymbol As String) Handles KeyButton1.RollOver, _
    KeyButton2.RollOver, KeyButton3.RollOver, KeyButton4.RollOver, KeyButton5.RollOver, _
    KeyButton6.RollOver, KeyButton7.RollOver, KeyButton8.RollOver, KeyButton9.RollOver, KeyButton10.RollOver, _
    KeyButton11.RollOver, KeyButton12.RollOver, KeyButton13.RollOver, KeyButton14.RollOver, KeyButton15.RollOver, _
    KeyButton16.RollOver, KeyButton17.RollOver, KeyButton18.RollOver, KeyButton19.RollOver, KeyButton20.RollOver, _
    KeyButton21.RollOver, KeyButton22.RollOver, KeyButton23.RollOver, KeyButton24.RollOver, KeyButton25.RollOver, _
    KeyButton26.RollOver, KeyButton27.RollOver, KeyButton28.RollOver, KeyButton29.RollOver, KeyButton30.RollOver, _
    KeyButton31.RollOver, KeyButton32.RollOver, KeyButton33.RollOver, KeyButton34.RollOver, KeyButton35.RollOver, _
    KeyButton36.RollOver, KeyButton37.RollOver, KeyButton38.RollOver, KeyButton39.RollOver, KeyButton40.RollOver, _
    KeyButton41.RollOver, KeyButton42.RollOver, KeyButton46.RollOver, KeyButton43.RollOver, KeyButton44.RollOver, _
     KeyButton45.RollOver, KeyButton47.RollOver, KeyButton48.RollOver, KeyButton49.RollOver, KeyButton50.RollOver, _
     KeyButton51.RollOver, KeyButton52.RollOver, KeyButton61.RollOver, KeyButton53.RollOver, KeyButton54.RollOver, _
      KeyButton55.RollOver, KeyButton56.RollOver, KeyButton57.RollOver, KeyButton58.RollOver, KeyButton59.RollOver, _
      KeyButton60.RollOver
        ' When sensitivity is off, nothing changes: Symbol keeps the last clicked or rolled-over
        ' character and no event is raised.
        If mRollOverSensitive = True Then
            If SpecialSymbol <> "" Then
                'special character
                mCharakter = Strings.Right(SpecialSymbol, 1)
            Else
                mCharakter = Symbol
            End If
            ' Listeners can tell a hover from a press only by which event fired, since both
            ' handlers write the same field.
            RaiseEvent RollOver()
        End If
    End Sub
End Class
