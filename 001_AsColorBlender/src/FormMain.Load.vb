' Sets up and drives the main color-blending window. On load it restores the saved window position
' and checks it against the connected screens. It then groups the designer's buttons, labels and
' 256 picture boxes into arrays and attaches shared click handlers to the base, step and picture
' box arrays. Each group handler finds which array member raised the click, reads that button's
' numeric caption into a shared base or step field, restyles the group to mark the choice, and
' calls PictureColorUpdate. The arrays must exist before any handler runs, so Load fills them
' first and only then fires PerformClick on the starting buttons.
Option Strict On
Option Explicit On
Option Infer On

Imports System.IO
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.ComponentModel

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region "Module Scope Constants and Variables"
    '_______________________________________________________________
    '
    Dim ThisFormName As String = ""
    '
    'Current ImagePathName
    Dim ImagePathName As String = ""
    Dim ImageFileName As String = ""
    '
    'Current color selection for X, Y and Z axis
    Dim ColorNameX As String = ""
    ''' <summary>
    ''' The handlers compare these color names against "Red", "Blue" and "Green" to pick the colors
    ''' of unselected buttons. Any other value, including the starting empty string, matches no
    ''' case, so those buttons keep whatever colors they already had. ColorNameX and ColorNameY are
    ''' read from settings in Load. ColorNameZ colors the selected Z base and Z step buttons.
    ''' </summary>
    Dim ColorNameY As String = ""
    Dim ColorNameZ As String = ""
    ''' <summary>
    ''' Base values taken from the caption of the clicked button in each group by Val, so a caption
    ''' of "128" stores 128. The X and Y handlers also use their base to write the 16 fine-value
    ''' labels, base+0 to base+15.
    ''' </summary>
    Dim ColorBaseX As Integer = 0
    Dim ColorBaseY As Integer = 0
    Dim ColorBaseZ As Integer = 0
    ''' <summary>
    ''' Step value from the Z step group. It is stored apart from ColorBaseZ and set only by
    ''' ButtonUpdateZs_Click.
    ''' </summary>
    Dim ColorBaseZs As Integer = 0
    ''' <summary>
    ''' Alpha base and alpha step are kept apart. Both alpha handlers write their sum into
    ''' TextBoxAlpha, so the box always reflects the latest pair.
    ''' </summary>
    Dim ColorBaseA As Integer = 0
    Dim ColorBaseAs As Integer = 0
    ''' <summary>
    ''' Set once in Load from TextBoxStep, which Load fills with 16, so the starting value is 16.
    ''' </summary>
    Dim ColorStep As Integer = 0

    'Array to hold the buttons X,Y and Z axis

    'Array to hold the labels for X and Y axis

    'Array of ON and OFF buttons for composite picter box construction sample

    'Array to hold the send bars for XYZ Axis

    'ComposeImage variables
    Dim ButtonSampleUpdateFlag As Boolean = False
    '_______________________________________________________________
    '
#End Region

    ''' <summary>
    ''' InitializeComponent creates the designer controls. The arrays filled in FormMain_Load only
    ''' reference those controls, so Load must run after this.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Me.Close raises FormClosing with CloseReason.UserClosing, so FormMain_Closing reaches End
    ''' and the whole program stops, not just this window.
    ''' </summary>
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' End stops the whole program at once, so any work meant to run when the window closes has to
    ''' come before this line. A close from Application.Exit, as Application.Restart makes, does
    ''' not end here, so the restart can start the new process.
    ''' </summary>
    Private Sub FormMain_Closing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason <> CloseReason.ApplicationExitCall Then End
    End Sub
    ''' <summary>
    ''' Shared Click handler for all 16 X base buttons, attached in Load. It finds the sender by
    ''' reference in ButtonArrayX, reads its caption as the new ColorBaseX and rewrites the 16 X
    ''' labels. It marks that button as selected and restores the color of the others before the
    ''' picture is redrawn.
    ''' </summary>
    Public Sub ButtonUpdateX_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        '
        Dim CallModule As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name
        ' A Select Case True that has only a Case Else branch runs its body on every click, so the
        ' block acts as a plain grouping.
        Select Case True
            Case Else
                ' Equals on a Button compares references here, so the match finds the exact
                ' control that raised the event even after the inner loop rewrites every caption.
                For J = 0 To ButtonArrayX.Length - 1
                    If ButtonArrayX(J).Equals(sender) Then
                        ' Val reads the leading number of the caption and gives 0 for an empty
                        ' caption. For example, clicking the button captioned "128" sets
                        ' ColorBaseX to 128.
                        ColorBaseX = CInt(Val(ButtonArrayX(J).Text))
                        Dim K As Integer = 0
                        ' Fills label K with ColorBaseX + K. With base 128 the labels read 128 to
                        ' 143, and with base 240 they read 240 to 255, the top of the byte range.
                        For K = 0 To 15
                            ' With the captions 0 to 240 that the else branch writes, base+15
                            ' never passes 255. A label is blanked and its button disabled only
                            ' when the base comes from some other caption value.
                            If ColorBaseX + K > 255 Then
                                LabelArrayX(K).Text = ""
                                ButtonArrayX(K).Enabled = False
                                ButtonArrayX(K).Text = ""
                            Else
                                LabelArrayX(K).Text = CStr(ColorBaseX + K)
                                ButtonArrayX(K).Enabled = True
                                ' Captions are rewritten as K*16 on every pass, so button K always
                                ' shows 0, 16, ... 240. That keeps a later click's Val result
                                ' equal to the button's position times 16.
                                ButtonArrayX(K).Text = CStr(K * 16)
                            End If
                        Next K
                        ' The selected button is restyled and disabled only after the inner loop
                        ' has re-enabled every button. Moving these three lines above that loop
                        ' would leave the selection clickable again.
                        ButtonArrayX(J).BackColor = Color.White
                        ButtonArrayX(J).ForeColor = Color.Black
                        ButtonArrayX(J).Enabled = False
                    Else
                        ' Unselected buttons are re-enabled and colored from ColorNameX. Green
                        ' uses black text on Lime, and Red and Blue use white text.
                        ButtonArrayX(J).Enabled = True
                        Select Case ColorNameX
                            Case "Red"
                                ButtonArrayX(J).ForeColor = Color.White
                                ButtonArrayX(J).BackColor = Color.Red
                            Case "Blue"
                                ButtonArrayX(J).ForeColor = Color.White
                                ButtonArrayX(J).BackColor = Color.Blue
                            Case "Green"
                                ButtonArrayX(J).ForeColor = Color.Black
                                ButtonArrayX(J).BackColor = Color.Lime
                        End Select
                    End If
                Next J
        End Select

        ' Runs only after ColorBaseX and the whole button group are updated, so the redraw sees
        ' the new base value.
        Call PictureColorUpdate(CallModule)
        ' Moves keyboard focus to ButtonClose after each selection. Every group handler in this
        ' class ends the same way.
        ButtonClose.Select()
        '
    End Sub

    ''' <summary>
    ''' Works like ButtonUpdateX_Click but over ButtonArrayY, LabelArrayY, ColorBaseY and
    ''' ColorNameY. One difference is that a label whose value would pass 255 shows "0" instead of
    ''' being blanked.
    ''' </summary>
    Public Sub ButtonUpdateY_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        '
        Dim CallModule As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name
        Select Case True
            Case Else
                For J = 0 To ButtonArrayY.Length - 1
                    If ButtonArrayY(J).Equals(sender) Then
                        ' For example, clicking the button captioned "64" sets ColorBaseY to 64,
                        ' and the Y labels then read 64 to 79.
                        ColorBaseY = CInt(Val(ButtonArrayY(J).Text))
                        Dim K As Integer = 0
                        For K = 0 To 15
                            If ColorBaseY + K > 255 Then
                                LabelArrayY(K).Text = CStr(0)
                                ButtonArrayY(K).Enabled = False
                                ButtonArrayY(K).Text = ""
                            Else
                                LabelArrayY(K).Text = CStr(ColorBaseY + K)
                                ButtonArrayY(K).Enabled = True
                                ButtonArrayY(K).Text = CStr(K * 16)
                            End If
                        Next K
                        ButtonArrayY(J).BackColor = Color.White
                        ButtonArrayY(J).ForeColor = Color.Black
                        ' As on the X side, the selected Y button is disabled after the K loop has
                        ' enabled all 16, so it cannot be clicked again until another Y base is
                        ' chosen.
                        ButtonArrayY(J).Enabled = False
                    Else
                        ButtonArrayY(J).Enabled = True
                        Select Case ColorNameY
                            Case "Red"
                                ButtonArrayY(J).ForeColor = Color.White
                                ButtonArrayY(J).BackColor = Color.Red
                            Case "Blue"
                                ButtonArrayY(J).ForeColor = Color.White
                                ButtonArrayY(J).BackColor = Color.Blue
                            Case "Green"
                                ButtonArrayY(J).ForeColor = Color.Black
                                ButtonArrayY(J).BackColor = Color.Lime
                        End Select
                    End If
                Next J
        End Select

        Call PictureColorUpdate(CallModule)
        ButtonClose.Select()
        '
    End Sub

    ''' <summary>
    ''' Shared handler for the Z base group. Unlike X and Y, it writes no labels and does not
    ''' disable the chosen button. It colors the chosen button by ColorNameZ and resets every other
    ''' button to the system Control color.
    ''' </summary>
    Public Sub ButtonUpdateZ_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        '
        Dim CallModule As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name
        Select Case True
            Case Else
                For J = 0 To ButtonArrayZ.Length - 1
                    If ButtonArrayZ(J).Equals(sender) Then
                        ' For example, a caption of "32" gives ColorBaseZ = 32. No range check is
                        ' done here, so the value is whatever Val reads from the caption.
                        ColorBaseZ = CInt(Val(ButtonArrayZ(J).Text))
                        ' If ColorNameZ is none of the three names, the selected button keeps its
                        ' previous colors while the rest are still reset below.
                        Select Case ColorNameZ
                            Case "Red"
                                ButtonArrayZ(J).ForeColor = Color.White
                                ButtonArrayZ(J).BackColor = Color.Red
                            Case "Blue"
                                ButtonArrayZ(J).ForeColor = Color.White
                                ButtonArrayZ(J).BackColor = Color.Blue
                            Case "Green"
                                ButtonArrayZ(J).ForeColor = Color.Black
                                ButtonArrayZ(J).BackColor = Color.Lime
                        End Select
                    Else
                        ' Resetting every unselected button on each click means only one Z button
                        ' carries the axis color at a time.
                        ButtonArrayZ(J).BackColor = Color.FromKnownColor(KnownColor.Control)
                        ButtonArrayZ(J).ForeColor = Color.Black
                    End If
                Next J
        End Select

        Call PictureColorUpdate(CallModule)
        ButtonClose.Select()
        '
    End Sub

    ''' <summary>
    ''' Same selection pattern as the Z base handler, applied to the 16 step buttons. It writes
    ''' ColorBaseZs, and the selection is also colored by ColorNameZ.
    ''' </summary>
    Public Sub ButtonUpdateZs_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        '
        Dim CallModule As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name
        Select Case True
            Case Else
                For J = 0 To ButtonArrayZs.Length - 1
                    If ButtonArrayZs(J).Equals(sender) Then
                        ' The step comes from the caption, not the array index. A step button
                        ' whose caption is, say, "5" stores 5 whatever its slot.
                        ColorBaseZs = CInt(Val(ButtonArrayZs(J).Text))
                        Select Case ColorNameZ
                            Case "Red"
                                ButtonArrayZs(J).ForeColor = Color.White
                                ButtonArrayZs(J).BackColor = Color.Red
                            Case "Blue"
                                ButtonArrayZs(J).ForeColor = Color.White
                                ButtonArrayZs(J).BackColor = Color.Blue
                            Case "Green"
                                ButtonArrayZs(J).ForeColor = Color.Black
                                ButtonArrayZs(J).BackColor = Color.Lime
                        End Select
                    Else
                        ButtonArrayZs(J).BackColor = Color.FromKnownColor(KnownColor.Control)
                        ButtonArrayZs(J).ForeColor = Color.Black
                    End If
                Next J
        End Select

        Call PictureColorUpdate(CallModule)
        ButtonClose.Select()
        '
    End Sub

    ''' <summary>
    ''' Shared handler for the 16 alpha base buttons. It marks the chosen one white and resets the
    ''' others to Control. Any change in either alpha group updates TextBoxAlpha with the combined
    ''' value before the redraw.
    ''' </summary>
    Public Sub ButtonUpdateA_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        '
        Dim CallModule As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name
        Select Case True
            Case Else
                For J = 0 To ButtonArrayA.Length - 1
                    If ButtonArrayA(J).Equals(sender) Then
                        ColorBaseA = CInt(Val(ButtonArrayA(J).Text))
                        ' The shown alpha is base plus step. For example, base 240 and step 15
                        ' show 255, and base 128 with step 0 shows 128.
                        TextBoxAlpha.Text = CStr(ColorBaseA + ColorBaseAs)
                        ButtonArrayA(J).ForeColor = Color.Black
                        ButtonArrayA(J).BackColor = Color.White
                    Else
                        ButtonArrayA(J).BackColor = Color.FromKnownColor(KnownColor.Control)
                        ButtonArrayA(J).ForeColor = Color.Black
                    End If
                Next J
        End Select

        Call PictureColorUpdate(CallModule)
        ButtonClose.Select()
        '
    End Sub
    ''' <summary>
    ''' Mirror of ButtonUpdateA_Click for the alpha step group. It changes only ColorBaseAs and then
    ''' shows the same sum.
    ''' </summary>
    Public Sub ButtonUpdateAs_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        '
        Dim CallModule As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name
        Select Case True
            Case Else
                For J = 0 To ButtonArrayAs.Length - 1
                    If ButtonArrayAs(J).Equals(sender) Then
                        ColorBaseAs = CInt(Val(ButtonArrayAs(J).Text))
                        ' Recomputed from both fields, so selecting a step keeps the current base.
                        ' For example, base 64 with step 3 shows 67.
                        TextBoxAlpha.Text = CStr(ColorBaseA + ColorBaseAs)
                        ButtonArrayAs(J).ForeColor = Color.Black
                        ButtonArrayAs(J).BackColor = Color.White
                    Else
                        ButtonArrayAs(J).BackColor = Color.FromKnownColor(KnownColor.Control)
                        ButtonArrayAs(J).ForeColor = Color.Black
                    End If
                Next J
        End Select

        Call PictureColorUpdate(CallModule)
        ButtonClose.Select()
        '
    End Sub
    Sub FormMainLoad(ByVal CallModule As String)
        '
        '_______________________________________________________________
        '
    End Sub

    ''' <summary>
    ''' Runs once when the form loads. It restores and checks the window position, reads the last X
    ''' and Y colors, and builds every control array with its click handlers. It then fills the step
    ''' combo box and fires the starting clicks. The order matters, because each PerformClick at the
    ''' end runs a handler that indexes these arrays.
    ''' </summary>
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '
        'Save this form name.
        ThisFormName = Me.Name
        '
        Dim CallModule As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name
        ' ThisFormName is set just above, so CallModule already carries the form name when
        ' Initialize runs. Text is read from DialogTitle only after Initialize returns.
        Call Initialize(CallModule)
        Text = DialogTitle
        '
        'FormMain location
        Left = CInt(My.Settings(Me.Name & "_Left"))
        ' The position keys are built from the form's Name, such as "<Name>_Left" and
        ' "<Name>_Top". A missing key or a non-numeric stored value makes this load fail.
        Top = CInt(My.Settings(Me.Name & "_Top"))
        '
        'Get size information of all screens
        DialogMessage = ""
        Dim S As Screen
        ' Builds a text line for each screen with its device name, origin and height x width. It
        ' also lowers WindowLimitX to the smallest Bounds.X it sees. For example, screens at X =
        ' -1920 and X = 0 leave WindowLimitX at -1920 or lower.
        For Each S In Screen.AllScreens
            DialogMessage = DialogMessage &
                "デバイス名  :  " & S.DeviceName & vbCrLf &
                "        X , Y  :  " & CStr(S.Bounds.X) & " , " & CStr(S.Bounds.Y) & vbCrLf &
                " 高さ x 幅  :  " & CStr(S.Bounds.Height) & " x " & CStr(S.Bounds.Width) & vbCrLf & vbCrLf
            '
            If S.Bounds.X < WindowLimitX Then WindowLimitX = S.Bounds.X
            '
        Next
        ' Appends the resulting left limit after the per-screen entries.
        DialogMessage = DialogMessage & "    x Limit  :  " & CStr(WindowLimitX)
        '
        'Reset FormMain location
        If Left <= WindowLimitX Or Top <= 0 Then
            ' The check uses <=, so a window exactly on the leftmost screen edge, or with Top = 0,
            ' also triggers the prompt. The message shows the current Left and Top and offers Yes
            ' to move to 300,300 or No to keep going.
            DialogMessage = "フォームの表示位置は次のとおりです。" & vbCrLf & vbCrLf &
                "    FoemMain.Left,Top = " & CStr(Left) & "," & CStr(Top) & vbCrLf & vbCrLf &
                "     はい(Y)" & vbTab & " 300,300 にします。" & vbCrLf &
                "  いいえ(N)" & vbTab & " このまま続行します。"
            ' vbDefaultButton2 makes No the default, so pressing Enter keeps the stored position.
            DialogAnswer = CInt(MsgBox(DialogMessage,
                  vbInformation Or vbYesNo Or vbDefaultButton2, DialogTitle))
            ' Only a Yes answer moves the form. Any other answer leaves Left and Top as loaded.
            If DialogAnswer = vbYes Then
                Left = 300
                Top = 300
            End If
        End If
        '
        'Last selected colors. DO NOT SELECT BLACK ****
        ColorNameX = CStr(My.Settings("LastColorX"))
        ' Both names are read as raw strings. The Select blocks further down click a color button
        ' only for "Red", "Blue" or "Green", so any other stored value selects nothing.
        ColorNameY = CStr(My.Settings("LastColorY"))
        '
        'Build ButtonArrayX (X Base Value)
        ReDim ButtonArrayX(15)
        ' Slot J holds the button whose name carries J*16, from 000 to 240, which matches the
        ' captions the X handler writes.
        ButtonArrayX(0) = ButtonX000
        ButtonArrayX(1) = ButtonX016
        ButtonArrayX(2) = ButtonX032
        ButtonArrayX(3) = ButtonX048
        ButtonArrayX(4) = ButtonX064
        ButtonArrayX(5) = ButtonX080
        ButtonArrayX(6) = ButtonX096
        ButtonArrayX(7) = ButtonX112
        ButtonArrayX(8) = ButtonX128
        ButtonArrayX(9) = ButtonX144
        ButtonArrayX(10) = ButtonX160
        ButtonArrayX(11) = ButtonX176
        ButtonArrayX(12) = ButtonX192
        ButtonArrayX(13) = ButtonX208
        ButtonArrayX(14) = ButtonX224
        ButtonArrayX(15) = ButtonX240
        '
        'Build ButtonArrayY (Y Base Value)
        ReDim ButtonArrayY(15)
        ' Same layout as the X array: slot J is the Y button for value J*16.
        ButtonArrayY(0) = ButtonY000
        ButtonArrayY(1) = ButtonY016
        ButtonArrayY(2) = ButtonY032
        ButtonArrayY(3) = ButtonY048
        ButtonArrayY(4) = ButtonY064
        ButtonArrayY(5) = ButtonY080
        ButtonArrayY(6) = ButtonY096
        ButtonArrayY(7) = ButtonY112
        ButtonArrayY(8) = ButtonY128
        ButtonArrayY(9) = ButtonY144
        ButtonArrayY(10) = ButtonY160
        ButtonArrayY(11) = ButtonY176
        ButtonArrayY(12) = ButtonY192
        ButtonArrayY(13) = ButtonY208
        ButtonArrayY(14) = ButtonY224
        ButtonArrayY(15) = ButtonY240
        '
        'Build ButtonArrayZ (Z Base Value)
        ReDim ButtonArrayZ(15)
        ' Slot J is the Z base button named for J*16.
        ButtonArrayZ(0) = ButtonZ000
        ButtonArrayZ(1) = ButtonZ016
        ButtonArrayZ(2) = ButtonZ032
        ButtonArrayZ(3) = ButtonZ048
        ButtonArrayZ(4) = ButtonZ064
        ButtonArrayZ(5) = ButtonZ080
        ButtonArrayZ(6) = ButtonZ096
        ButtonArrayZ(7) = ButtonZ112
        ButtonArrayZ(8) = ButtonZ128
        ButtonArrayZ(9) = ButtonZ144
        ButtonArrayZ(10) = ButtonZ160
        ButtonArrayZ(11) = ButtonZ176
        ButtonArrayZ(12) = ButtonZ192
        ButtonArrayZ(13) = ButtonZ208
        ButtonArrayZ(14) = ButtonZ224
        ButtonArrayZ(15) = ButtonZ240
        '
        'Build ButtonArrayZs (Z Step Value)
        ReDim ButtonArrayZs(15)
        ' Slot J is the Z step button named with J, from 00 to 15.
        ButtonArrayZs(0) = ButtonZ00
        ButtonArrayZs(1) = ButtonZ01
        ButtonArrayZs(2) = ButtonZ02
        ButtonArrayZs(3) = ButtonZ03
        ButtonArrayZs(4) = ButtonZ04
        ButtonArrayZs(5) = ButtonZ05
        ButtonArrayZs(6) = ButtonZ06
        ButtonArrayZs(7) = ButtonZ07
        ButtonArrayZs(8) = ButtonZ08
        ButtonArrayZs(9) = ButtonZ09
        ButtonArrayZs(10) = ButtonZ10
        ButtonArrayZs(11) = ButtonZ11
        ButtonArrayZs(12) = ButtonZ12
        ButtonArrayZs(13) = ButtonZ13
        ButtonArrayZs(14) = ButtonZ14
        ButtonArrayZs(15) = ButtonZ15
        '
        'Build ButtonArrayA (Alpha Base Value)
        ReDim ButtonArrayA(15)
        ' Slot J is the alpha base button named for J*16. ButtonA240, clicked at the end of Load,
        ' sits in slot 15.
        ButtonArrayA(0) = ButtonA000
        ButtonArrayA(1) = ButtonA016
        ButtonArrayA(2) = ButtonA032
        ButtonArrayA(3) = ButtonA048
        ButtonArrayA(4) = ButtonA064
        ButtonArrayA(5) = ButtonA080
        ButtonArrayA(6) = ButtonA096
        ButtonArrayA(7) = ButtonA112
        ButtonArrayA(8) = ButtonA128
        ButtonArrayA(9) = ButtonA144
        ButtonArrayA(10) = ButtonA160
        ButtonArrayA(11) = ButtonA176
        ButtonArrayA(12) = ButtonA192
        ButtonArrayA(13) = ButtonA208
        ButtonArrayA(14) = ButtonA224
        ButtonArrayA(15) = ButtonA240
        '
        'Build ButtonArrayAs (Alpha Step Value)
        ReDim ButtonArrayAs(15)
        ' Slot J is the alpha step button named with J, from 00 to 15.
        ButtonArrayAs(0) = ButtonA00
        ButtonArrayAs(1) = ButtonA01
        ButtonArrayAs(2) = ButtonA02
        ButtonArrayAs(3) = ButtonA03
        ButtonArrayAs(4) = ButtonA04
        ButtonArrayAs(5) = ButtonA05
        ButtonArrayAs(6) = ButtonA06
        ButtonArrayAs(7) = ButtonA07
        ButtonArrayAs(8) = ButtonA08
        ButtonArrayAs(9) = ButtonA09
        ButtonArrayAs(10) = ButtonA10
        ButtonArrayAs(11) = ButtonA11
        ButtonArrayAs(12) = ButtonA12
        ButtonArrayAs(13) = ButtonA13
        ButtonArrayAs(14) = ButtonA14
        ButtonArrayAs(15) = ButtonA15
        '
        'Sample ON array
        ReDim ButtonSampleOnArray(7)
        ' Eight sample ON buttons, slots 0 to 7. That is the same count as the image suffixes 0 to
        ' 7 used by ButtonSampleUpdate.
        ButtonSampleOnArray(0) = Button00on
        ButtonSampleOnArray(1) = Button01on
        ButtonSampleOnArray(2) = Button02on
        ButtonSampleOnArray(3) = Button03on
        ButtonSampleOnArray(4) = Button04on
        ButtonSampleOnArray(5) = Button05on
        ButtonSampleOnArray(6) = Button06on
        ButtonSampleOnArray(7) = Button07on
        '
        'Sample OFF array
        ReDim ButtonSampleOffArray(7)
        ' Eight sample OFF buttons, paired by slot with the ON array above.
        ButtonSampleOffArray(0) = Button00off
        ButtonSampleOffArray(1) = Button01off
        ButtonSampleOffArray(2) = Button02off
        ButtonSampleOffArray(3) = Button03off
        ButtonSampleOffArray(4) = Button04off
        ButtonSampleOffArray(5) = Button05off
        ButtonSampleOffArray(6) = Button06off
        ButtonSampleOffArray(7) = Button07off
        '
        'Set button click handlers for X and Y axis base button array
        For J = 0 To ButtonArrayX.Length - 1
            ' Handlers are attached to the buttons themselves, once each. Adding them again would
            ' make each click run the handler twice. Each handler finds the clicked button by
            ' searching its own array.
            AddHandler ButtonArrayX(J).Click, AddressOf ButtonUpdateX_Click
        Next
        For J = 0 To ButtonArrayY.Length - 1
            AddHandler ButtonArrayY(J).Click, AddressOf ButtonUpdateY_Click
        Next
        '
        'Set button click handlers for Z axis base button array
        For J = 0 To ButtonArrayZ.Length - 1
            ' The Z base and Z step groups use separate handlers, so a click in one group never
            ' clears the selection in the other.
            AddHandler ButtonArrayZ(J).Click, AddressOf ButtonUpdateZ_Click
        Next
        For J = 0 To ButtonArrayZs.Length - 1
            AddHandler ButtonArrayZs(J).Click, AddressOf ButtonUpdateZs_Click
        Next
        '
        'Set button click handlers for Alpha base button array
        For J = 0 To ButtonArrayA.Length - 1
            ' The two alpha groups likewise get separate handlers, and both feed TextBoxAlpha.
            AddHandler ButtonArrayA(J).Click, AddressOf ButtonUpdateA_Click
        Next
        For J = 0 To ButtonArrayAs.Length - 1
            AddHandler ButtonArrayAs(J).Click, AddressOf ButtonUpdateAs_Click
        Next
        '
        'Build ButtonArrayY (Y Base Value)
        ReDim ButtonArrayY(15)
        ' ReDim creates a new array and refills it with the same buttons in the same slots. The
        ' Click handlers stay in effect because AddHandler bound them to the buttons, not to the
        ' array.
        ButtonArrayY(0) = ButtonY000
        ButtonArrayY(1) = ButtonY016
        ButtonArrayY(2) = ButtonY032
        ButtonArrayY(3) = ButtonY048
        ButtonArrayY(4) = ButtonY064
        ButtonArrayY(5) = ButtonY080
        ButtonArrayY(6) = ButtonY096
        ButtonArrayY(7) = ButtonY112
        ButtonArrayY(8) = ButtonY128
        ButtonArrayY(9) = ButtonY144
        ButtonArrayY(10) = ButtonY160
        ButtonArrayY(11) = ButtonY176
        ButtonArrayY(12) = ButtonY192
        ButtonArrayY(13) = ButtonY208
        ButtonArrayY(14) = ButtonY224
        ButtonArrayY(15) = ButtonY240
        '
        'Build ButtonArrayZ (Z Base Value)
        ReDim ButtonArrayZ(15)
        ButtonArrayZ(0) = ButtonZ000
        ButtonArrayZ(1) = ButtonZ016
        ButtonArrayZ(2) = ButtonZ032
        ButtonArrayZ(3) = ButtonZ048
        ButtonArrayZ(4) = ButtonZ064
        ButtonArrayZ(5) = ButtonZ080
        ButtonArrayZ(6) = ButtonZ096
        ButtonArrayZ(7) = ButtonZ112
        ButtonArrayZ(8) = ButtonZ128
        ButtonArrayZ(9) = ButtonZ144
        ButtonArrayZ(10) = ButtonZ160
        ButtonArrayZ(11) = ButtonZ176
        ButtonArrayZ(12) = ButtonZ192
        ButtonArrayZ(13) = ButtonZ208
        ButtonArrayZ(14) = ButtonZ224
        ButtonArrayZ(15) = ButtonZ240
        '
        'Build ButtonArrayZs (Z Step Value)
        ReDim ButtonArrayZs(15)
        ButtonArrayZs(0) = ButtonZ00
        ButtonArrayZs(1) = ButtonZ01
        ButtonArrayZs(2) = ButtonZ02
        ButtonArrayZs(3) = ButtonZ03
        ButtonArrayZs(4) = ButtonZ04
        ButtonArrayZs(5) = ButtonZ05
        ButtonArrayZs(6) = ButtonZ06
        ButtonArrayZs(7) = ButtonZ07
        ButtonArrayZs(8) = ButtonZ08
        ButtonArrayZs(9) = ButtonZ09
        ButtonArrayZs(10) = ButtonZ10
        ButtonArrayZs(11) = ButtonZ11
        ButtonArrayZs(12) = ButtonZ12
        ButtonArrayZs(13) = ButtonZ13
        ButtonArrayZs(14) = ButtonZ14
        ButtonArrayZs(15) = ButtonZ15
        '
        'Build PictureBoxArray (Compose Image)
        ReDim PictureBoxArray(255)
        ' The 256 boxes are stored in blocks of 16. The trailing two digits of a name select the
        ' block and the leading two select the place in it, so index = (trailing - 1) * 16 +
        ' (leading - 1). For example, PictureBox0302 lands at index 18.
        PictureBoxArray(0) = PictureBox0101
        PictureBoxArray(1) = PictureBox0201
        PictureBoxArray(2) = PictureBox0301
        PictureBoxArray(3) = PictureBox0401
        PictureBoxArray(4) = PictureBox0501
        PictureBoxArray(5) = PictureBox0601
        PictureBoxArray(6) = PictureBox0701
        PictureBoxArray(7) = PictureBox0801
        PictureBoxArray(8) = PictureBox0901
        PictureBoxArray(9) = PictureBox1001
        PictureBoxArray(10) = PictureBox1101
        PictureBoxArray(11) = PictureBox1201
        PictureBoxArray(12) = PictureBox1301
        PictureBoxArray(13) = PictureBox1401
        PictureBoxArray(14) = PictureBox1501
        PictureBoxArray(15) = PictureBox1601

        PictureBoxArray(16) = PictureBox0102
        PictureBoxArray(17) = PictureBox0202
        PictureBoxArray(18) = PictureBox0302
        PictureBoxArray(19) = PictureBox0402
        PictureBoxArray(20) = PictureBox0502
        PictureBoxArray(21) = PictureBox0602
        PictureBoxArray(22) = PictureBox0702
        PictureBoxArray(23) = PictureBox0802
        PictureBoxArray(24) = PictureBox0902
        PictureBoxArray(25) = PictureBox1002
        PictureBoxArray(26) = PictureBox1102
        PictureBoxArray(27) = PictureBox1202
        PictureBoxArray(28) = PictureBox1302
        PictureBoxArray(29) = PictureBox1402
        PictureBoxArray(30) = PictureBox1502
        PictureBoxArray(31) = PictureBox1602

        PictureBoxArray(32) = PictureBox0103
        PictureBoxArray(33) = PictureBox0203
        PictureBoxArray(34) = PictureBox0303
        PictureBoxArray(35) = PictureBox0403
        PictureBoxArray(36) = PictureBox0503
        PictureBoxArray(37) = PictureBox0603
        PictureBoxArray(38) = PictureBox0703
        PictureBoxArray(39) = PictureBox0803
        PictureBoxArray(40) = PictureBox0903
        PictureBoxArray(41) = PictureBox1003
        PictureBoxArray(42) = PictureBox1103
        PictureBoxArray(43) = PictureBox1203
        PictureBoxArray(44) = PictureBox1303
        PictureBoxArray(45) = PictureBox1403
        PictureBoxArray(46) = PictureBox1503
        PictureBoxArray(47) = PictureBox1603

        PictureBoxArray(48) = PictureBox0104
        PictureBoxArray(49) = PictureBox0204
        PictureBoxArray(50) = PictureBox0304
        PictureBoxArray(51) = PictureBox0404
        PictureBoxArray(52) = PictureBox0504
        PictureBoxArray(53) = PictureBox0604
        PictureBoxArray(54) = PictureBox0704
        PictureBoxArray(55) = PictureBox0804
        PictureBoxArray(56) = PictureBox0904
        PictureBoxArray(57) = PictureBox1004
        PictureBoxArray(58) = PictureBox1104
        PictureBoxArray(59) = PictureBox1204
        PictureBoxArray(60) = PictureBox1304
        PictureBoxArray(61) = PictureBox1404
        PictureBoxArray(62) = PictureBox1504
        PictureBoxArray(63) = PictureBox1604

        PictureBoxArray(64) = PictureBox0105
        PictureBoxArray(65) = PictureBox0205
        PictureBoxArray(66) = PictureBox0305
        PictureBoxArray(67) = PictureBox0405
        PictureBoxArray(68) = PictureBox0505
        PictureBoxArray(69) = PictureBox0605
        PictureBoxArray(70) = PictureBox0705
        PictureBoxArray(71) = PictureBox0805
        PictureBoxArray(72) = PictureBox0905
        PictureBoxArray(73) = PictureBox1005
        PictureBoxArray(74) = PictureBox1105
        PictureBoxArray(75) = PictureBox1205
        PictureBoxArray(76) = PictureBox1305
        PictureBoxArray(77) = PictureBox1405
        PictureBoxArray(78) = PictureBox1505
        PictureBoxArray(79) = PictureBox1605

        PictureBoxArray(80) = PictureBox0106
        PictureBoxArray(81) = PictureBox0206
        PictureBoxArray(82) = PictureBox0306
        PictureBoxArray(83) = PictureBox0406
        PictureBoxArray(84) = PictureBox0506
        PictureBoxArray(85) = PictureBox0606
        PictureBoxArray(86) = PictureBox0706
        PictureBoxArray(87) = PictureBox0806
        PictureBoxArray(88) = PictureBox0906
        PictureBoxArray(89) = PictureBox1006
        PictureBoxArray(90) = PictureBox1106
        PictureBoxArray(91) = PictureBox1206
        PictureBoxArray(92) = PictureBox1306
        PictureBoxArray(93) = PictureBox1406
        PictureBoxArray(94) = PictureBox1506
        PictureBoxArray(95) = PictureBox1606

        PictureBoxArray(96) = PictureBox0107
        PictureBoxArray(97) = PictureBox0207
        PictureBoxArray(98) = PictureBox0307
        PictureBoxArray(99) = PictureBox0407
        PictureBoxArray(100) = PictureBox0507
        PictureBoxArray(101) = PictureBox0607
        PictureBoxArray(102) = PictureBox0707
        PictureBoxArray(103) = PictureBox0807
        PictureBoxArray(104) = PictureBox0907
        PictureBoxArray(105) = PictureBox1007
        PictureBoxArray(106) = PictureBox1107
        PictureBoxArray(107) = PictureBox1207
        PictureBoxArray(108) = PictureBox1307
        PictureBoxArray(109) = PictureBox1407
        PictureBoxArray(110) = PictureBox1507
        PictureBoxArray(111) = PictureBox1607

        PictureBoxArray(112) = PictureBox0108
        PictureBoxArray(113) = PictureBox0208
        PictureBoxArray(114) = PictureBox0308
        PictureBoxArray(115) = PictureBox0408
        PictureBoxArray(116) = PictureBox0508
        PictureBoxArray(117) = PictureBox0608
        PictureBoxArray(118) = PictureBox0708
        PictureBoxArray(119) = PictureBox0808
        PictureBoxArray(120) = PictureBox0908
        PictureBoxArray(121) = PictureBox1008
        PictureBoxArray(122) = PictureBox1108
        PictureBoxArray(123) = PictureBox1208
        PictureBoxArray(124) = PictureBox1308
        PictureBoxArray(125) = PictureBox1408
        PictureBoxArray(126) = PictureBox1508
        PictureBoxArray(127) = PictureBox1608

        PictureBoxArray(128) = PictureBox0109
        PictureBoxArray(129) = PictureBox0209
        PictureBoxArray(130) = PictureBox0309
        PictureBoxArray(131) = PictureBox0409
        PictureBoxArray(132) = PictureBox0509
        PictureBoxArray(133) = PictureBox0609
        PictureBoxArray(134) = PictureBox0709
        PictureBoxArray(135) = PictureBox0809
        PictureBoxArray(136) = PictureBox0909
        PictureBoxArray(137) = PictureBox1009
        PictureBoxArray(138) = PictureBox1109
        PictureBoxArray(139) = PictureBox1209
        PictureBoxArray(140) = PictureBox1309
        PictureBoxArray(141) = PictureBox1409
        PictureBoxArray(142) = PictureBox1509
        PictureBoxArray(143) = PictureBox1609

        PictureBoxArray(144) = PictureBox0110
        PictureBoxArray(145) = PictureBox0210
        PictureBoxArray(146) = PictureBox0310
        PictureBoxArray(147) = PictureBox0410
        PictureBoxArray(148) = PictureBox0510
        PictureBoxArray(149) = PictureBox0610
        PictureBoxArray(150) = PictureBox0710
        PictureBoxArray(151) = PictureBox0810
        PictureBoxArray(152) = PictureBox0910
        PictureBoxArray(153) = PictureBox1010
        PictureBoxArray(154) = PictureBox1110
        PictureBoxArray(155) = PictureBox1210
        PictureBoxArray(156) = PictureBox1310
        PictureBoxArray(157) = PictureBox1410
        PictureBoxArray(158) = PictureBox1510
        PictureBoxArray(159) = PictureBox1610

        PictureBoxArray(160) = PictureBox0111
        PictureBoxArray(161) = PictureBox0211
        PictureBoxArray(162) = PictureBox0311
        PictureBoxArray(163) = PictureBox0411
        PictureBoxArray(164) = PictureBox0511
        PictureBoxArray(165) = PictureBox0611
        PictureBoxArray(166) = PictureBox0711
        PictureBoxArray(167) = PictureBox0811
        PictureBoxArray(168) = PictureBox0911
        PictureBoxArray(169) = PictureBox1011
        PictureBoxArray(170) = PictureBox1111
        PictureBoxArray(171) = PictureBox1211
        PictureBoxArray(172) = PictureBox1311
        PictureBoxArray(173) = PictureBox1411
        PictureBoxArray(174) = PictureBox1511
        PictureBoxArray(175) = PictureBox1611

        PictureBoxArray(176) = PictureBox0112
        PictureBoxArray(177) = PictureBox0212
        PictureBoxArray(178) = PictureBox0312
        PictureBoxArray(179) = PictureBox0412
        PictureBoxArray(180) = PictureBox0512
        PictureBoxArray(181) = PictureBox0612
        PictureBoxArray(182) = PictureBox0712
        PictureBoxArray(183) = PictureBox0812
        PictureBoxArray(184) = PictureBox0912
        PictureBoxArray(185) = PictureBox1012
        PictureBoxArray(186) = PictureBox1112
        PictureBoxArray(187) = PictureBox1212
        PictureBoxArray(188) = PictureBox1312
        PictureBoxArray(189) = PictureBox1412
        PictureBoxArray(190) = PictureBox1512
        PictureBoxArray(191) = PictureBox1612

        PictureBoxArray(192) = PictureBox0113
        PictureBoxArray(193) = PictureBox0213
        PictureBoxArray(194) = PictureBox0313
        PictureBoxArray(195) = PictureBox0413
        PictureBoxArray(196) = PictureBox0513
        PictureBoxArray(197) = PictureBox0613
        PictureBoxArray(198) = PictureBox0713
        PictureBoxArray(199) = PictureBox0813
        PictureBoxArray(200) = PictureBox0913
        PictureBoxArray(201) = PictureBox1013
        PictureBoxArray(202) = PictureBox1113
        PictureBoxArray(203) = PictureBox1213
        PictureBoxArray(204) = PictureBox1313
        PictureBoxArray(205) = PictureBox1413
        PictureBoxArray(206) = PictureBox1513
        PictureBoxArray(207) = PictureBox1613

        PictureBoxArray(208) = PictureBox0114
        PictureBoxArray(209) = PictureBox0214
        PictureBoxArray(210) = PictureBox0314
        PictureBoxArray(211) = PictureBox0414
        PictureBoxArray(212) = PictureBox0514
        PictureBoxArray(213) = PictureBox0614
        PictureBoxArray(214) = PictureBox0714
        PictureBoxArray(215) = PictureBox0814
        PictureBoxArray(216) = PictureBox0914
        PictureBoxArray(217) = PictureBox1014
        PictureBoxArray(218) = PictureBox1114
        PictureBoxArray(219) = PictureBox1214
        PictureBoxArray(220) = PictureBox1314
        PictureBoxArray(221) = PictureBox1414
        PictureBoxArray(222) = PictureBox1514
        PictureBoxArray(223) = PictureBox1614

        PictureBoxArray(224) = PictureBox0115
        PictureBoxArray(225) = PictureBox0215
        PictureBoxArray(226) = PictureBox0315
        PictureBoxArray(227) = PictureBox0415
        PictureBoxArray(228) = PictureBox0515
        PictureBoxArray(229) = PictureBox0615
        PictureBoxArray(230) = PictureBox0715
        PictureBoxArray(231) = PictureBox0815
        PictureBoxArray(232) = PictureBox0915
        PictureBoxArray(233) = PictureBox1015
        PictureBoxArray(234) = PictureBox1115
        PictureBoxArray(235) = PictureBox1215
        PictureBoxArray(236) = PictureBox1315
        PictureBoxArray(237) = PictureBox1415
        PictureBoxArray(238) = PictureBox1515
        PictureBoxArray(239) = PictureBox1615

        PictureBoxArray(240) = PictureBox0116
        PictureBoxArray(241) = PictureBox0216
        PictureBoxArray(242) = PictureBox0316
        PictureBoxArray(243) = PictureBox0416
        PictureBoxArray(244) = PictureBox0516
        PictureBoxArray(245) = PictureBox0616
        PictureBoxArray(246) = PictureBox0716
        PictureBoxArray(247) = PictureBox0816
        PictureBoxArray(248) = PictureBox0916
        PictureBoxArray(249) = PictureBox1016
        PictureBoxArray(250) = PictureBox1116
        PictureBoxArray(251) = PictureBox1216
        PictureBoxArray(252) = PictureBox1316
        PictureBoxArray(253) = PictureBox1416
        PictureBoxArray(254) = PictureBox1516
        PictureBoxArray(255) = PictureBox1616
        '
        'Set Compose Image picture box onClick
        For J = 0 To PictureBoxArray.Length - 1
            ' Every picture box shares PictureBoxSelect_Click, which has to tell the boxes apart
            ' by its sender.
            AddHandler PictureBoxArray(J).Click, AddressOf PictureBoxSelect_Click
        Next
        '
        'Build LabelArrayX / LabelArrayY (Dynamic Scaling LabelX01 and LabelY01 Values)
        ReDim LabelArrayX(15)
        ReDim LabelArrayY(15)
        ' LabelArrayX(K) is LabelX(K+1). The X handler writes base + K into slot K, so LabelX01
        ' shows the base itself.
        LabelArrayX(0) = LabelX01
        LabelArrayX(1) = LabelX02
        LabelArrayX(2) = LabelX03
        LabelArrayX(3) = LabelX04
        LabelArrayX(4) = LabelX05
        LabelArrayX(5) = LabelX06
        LabelArrayX(6) = LabelX07
        LabelArrayX(7) = LabelX08
        LabelArrayX(8) = LabelX09
        LabelArrayX(9) = LabelX10
        LabelArrayX(10) = LabelX11
        LabelArrayX(11) = LabelX12
        LabelArrayX(12) = LabelX13
        LabelArrayX(13) = LabelX14
        LabelArrayX(14) = LabelX15
        LabelArrayX(15) = LabelX16

        LabelArrayY(0) = LabelY01
        LabelArrayY(1) = LabelY02
        LabelArrayY(2) = LabelY03
        LabelArrayY(3) = LabelY04
        LabelArrayY(4) = LabelY05
        LabelArrayY(5) = LabelY06
        LabelArrayY(6) = LabelY07
        LabelArrayY(7) = LabelY08
        LabelArrayY(8) = LabelY09
        LabelArrayY(9) = LabelY10
        LabelArrayY(10) = LabelY11
        LabelArrayY(11) = LabelY12
        LabelArrayY(12) = LabelY13
        LabelArrayY(13) = LabelY14
        LabelArrayY(14) = LabelY15
        LabelArrayY(15) = LabelY16
        '
        'Initialize transition function mode radio buttons
        Select Case ColorNameX
            ' Restores the saved X color by clicking the matching color button. This runs after
            ' all arrays are built, so anything that handler touches already exists.
            Case "Red" : ButtonXRed.PerformClick()
            Case "Blue" : ButtonXBlue.PerformClick()
            Case "Green" : ButtonXGreen.PerformClick()
        End Select
        '
        Select Case ColorNameY
            Case "Red" : ButtonYRed.PerformClick()
            Case "Blue" : ButtonYBlue.PerformClick()
            Case "Green" : ButtonYGreen.PerformClick()
        End Select
        '
        'Set Z step value combo box items and initialize
        ComboBoxStep.Items.Clear()
        ' The items are padded with leading spaces to the same width. Val skips leading spaces, so
        ' " 16" still reads as 16.
        ComboBoxStep.Items.Add("  1")
        ComboBoxStep.Items.Add("  2")
        ComboBoxStep.Items.Add("  4")
        ComboBoxStep.Items.Add("  8")
        ComboBoxStep.Items.Add(" 16")
        TextBoxStep.Text = CStr(16)
        ' Val("16") gives 16, so ColorStep starts at 16 whatever is later chosen in ComboBoxStep.
        ColorStep = CInt(Val(TextBoxStep.Text))
        '
        'Perform initial button selections
        ButtonX000.PerformClick()
        ButtonY000.PerformClick()
        ButtonZ000.PerformClick()
        ButtonZ00.PerformClick()
        ' Together with ButtonA15, this selects the alpha base and step last, so TextBoxAlpha is
        ' set by the time Load ends.
        ButtonA240.PerformClick()
        ButtonA15.PerformClick()
        '
    End Sub

    ''' <summary>
    ''' Points ImagePathName at the AsColorBlender_Image folder under ExecutePathName. It calls
    ''' ImageDrawing once for each sample suffix and then raises ButtonSampleUpdateFlag.
    ''' </summary>
    Public Sub ButtonSampleUpdate(ByVal CallModule As String)
        '
        Dim ModuleName As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name

        '
        'Set color changes for ON buttons
        Dim ColorOnAlpha As Integer = CInt(My.Settings("ColorOnAlpha"))
        ' Each ON and OFF component comes from its own setting. A missing setting or a value CInt
        ' cannot convert stops the method here, before any image is drawn.
        Dim ColorOnRed As Integer = CInt(My.Settings("ColorOnRed"))
        Dim ColorOnGreen As Integer = CInt(My.Settings("ColorOnGreen"))
        Dim ColorOnBlue As Integer = CInt(My.Settings("ColorOnBlue"))
        '
        'Set color changes for OFF buttons
        Dim ColorOffAlpha As Integer = CInt(My.Settings("ColorOffAlpha"))
        Dim ColorOffRed As Integer = CInt(My.Settings("ColorOffRed"))
        Dim ColorOffGreen As Integer = CInt(My.Settings("ColorOffGreen"))
        Dim ColorOffBlue As Integer = CInt(My.Settings("ColorOffBlue"))
        '
        'Settup source image image path
        ImagePathName = ExecutePathName & "\" & "AsColorBlender_Image"
        '
        'Sample button image selection
        For J = 0 To 7
            '
            'Set ImageFileName
            Dim ImageSuffix As String = Trim(Str(J))
            ' Str puts a leading space before a non-negative number and Trim removes it, so the
            ' suffixes passed are "0" through "7". ModuleName, not the incoming CallModule, is
            ' what ImageDrawing receives.
            Call ImageDrawing(ModuleName, ImageSuffix)
        Next
        ' The flag is set only after all eight ImageDrawing calls have returned.
        ButtonSampleUpdateFlag = True
    End Sub

End Class
