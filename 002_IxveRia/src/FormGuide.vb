''' <summary>
''' A guide window that restores its position, size and maximize option from My.Settings. It enables
''' the manual, Excel manual, Explorer and run buttons only when their files exist under
''' ExecutePathName, and each of those buttons opens its file through the shell. ResizeEnd writes
''' the normal-state bounds back to the settings. Return hides this form and shows FormSetting, End
''' stops the program, and minimizing can hide the window when MinimumEqHidden is set.
''' </summary>
Public Class FormGuide
    '
    Private ThisFormName As String = ""
    '
    Private Sub FormGuide_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ThisFormName is set here; later handlers join it with their own name, giving for example
        ' "FormGuide.ButtonReturn_Click".
        ThisFormName = Me.Name
        Dim ThisMethodName As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name
        '
        Me.Text = DialogTitle & Me.Text
        '
        Me.Left = My.Settings(Me.Name & "_Left")
        Me.Top = My.Settings(Me.Name & "_Top")
        '
        '　マニュアルの有無を記録する。
        ButtonManual.Enabled = System.IO.File.Exists(ExecutePathName & "\" & ManualFileName)
        '
        '　最大化できるようにするか、取得して
        MaximizeBox = My.Settings(Me.Name & "_MaximizeBox")
        If MaximizeBox Then
            '　最大画面のサイズを求める。
            Dim bmp As New Drawing.Bitmap(Screen.PrimaryScreen.Bounds.Width, Screen.PrimaryScreen.Bounds.Height)
            ' The bitmap serves only to read the primary screen size, which replaces the
            ' designer's 1280x800 cap so that maximizing fills the whole screen. It is then released.
            Me.MaximumSize = bmp.Size
            bmp.Dispose()
        End If
        ' The stored size is set once the cap is raised, so it is clamped only by MinimumSize and
        ' by the screen.
        Me.Width = My.Settings(Me.Name & "_Width")
        Me.Height = My.Settings(Me.Name & "_Height")
        '
        If Me.Left <= WindowLimitX Or Me.Top <= 0 Then
            DialogMessage = "フォームの表示位置は次のとおりです。" & vbCrLf & vbCrLf _
                          & "    FoemGuide.Left,Top = " & Me.Left & "," & Me.Top & vbCrLf & vbCrLf _
                          & "     はい(Y)" & vbTab & " 300,300 にします。" & vbCrLf _
                          & "  いいえ(N)" & vbTab & " このまま続行します。"
            ' Or evaluates both tests, so a Left at or below WindowLimitX or a Top at or below
            ' zero asks the user. DefaultButton2 makes No the default, so pressing Enter keeps the
            ' stored position.
            DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.YesNo Or MsgBoxStyle.Information Or MsgBoxStyle.DefaultButton2, DialogTitle)
            If DialogAnswer = vbYes Then
                Me.Left = 300
                Me.Top = 300
            End If
        End If
        '
        '　Excelマニュアルの有無を記録する。
        ButtonManualXls.Enabled = System.IO.File.Exists(ExecutePathName & "\" & ManualXlsFileName)
        '
        '　実行ファイルの有無を記録し、ボタンの選択制御を行う。
        ButtonExplorer.Enabled = System.IO.File.Exists(ExecutePathName & "\" & ExecuteFileName)
        ' Both buttons depend on the same executable, so they are always enabled or disabled
        ' together.
        ButtonExecution.Enabled = System.IO.File.Exists(ExecutePathName & "\" & ExecuteFileName)
        '
        ButtonReturn.Select()
    End Sub

    Private Sub ButtonReturn_Click(sender As Object, e As EventArgs) Handles ButtonReturn.Click
        Dim ThisMethodName As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name
        Me.Hide()
        ' FormSetting receives the calling method name before it is shown again, so its load step
        ' knows the call came from this form.
        FormSetting.FormSettingLoad(ThisMethodName)
        FormSetting.Show()
    End Sub

    Private Sub ButtonEnd_Click(sender As Object, e As EventArgs) Handles ButtonEnd.Click
        ' End terminates the whole process right after this window closes, not just this form.
        Me.Close()
        End
    End Sub

    Private Sub FormGuide_ResizeEnd(sender As Object, e As EventArgs) Handles MyBase.ResizeEnd
        Dim ThisMethodName As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name
        '
        If Me.WindowState = FormWindowState.Normal Then
            My.Settings(Me.Name & "_Left") = Me.Left
            My.Settings(Me.Name & "_Top") = Me.Top
            '
            My.Settings(Me.Name & "_Width") = Me.Width
            My.Settings(Me.Name & "_Height") = Me.Height
            '
            My.Settings.Save()
        End If
    End Sub
    '
    Private Sub ButtonManual_Click(sender As Object, e As EventArgs) Handles ButtonManual.Click
        ' ボタンのクリック
        System.Diagnostics.Process.Start(ExecutePathName & "\" & ManualFileName)
        ButtonReturn.Select()
    End Sub

    Private Sub ButtonManualXls_Click(sender As Object, e As EventArgs) Handles ButtonManualXls.Click
        '　ボタンのクリック
        System.Diagnostics.Process.Start(ExecutePathName & "\" & ManualXlsFileName)
        ButtonReturn.Select()
    End Sub

    Private Sub ButtonExplorer_Click(sender As Object, e As EventArgs) Handles ButtonExplorer.Click
        ' エクスプローラー実行ボタン操作
        System.Diagnostics.Process.Start("EXPLORER.EXE", "/select," & ExecutePathName & "\" & ExecuteFileName)
        ButtonReturn.Select()
    End Sub

    Private Sub ButtonExecution_Click(sender As Object, e As EventArgs) Handles ButtonExecution.Click
        ' ファイルコピー実行　ボタン操作
        System.Diagnostics.Process.Start(ExecutePathName & "\" & ExecuteFileName)
        ButtonReturn.Select()
    End Sub

    Private Sub FormGuide_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Select Case Me.WindowState
            Case FormWindowState.Normal
            Case FormWindowState.Minimized
                ' With MinimumEqHidden set, the window is put back to Normal before it is hidden,
                ' so it vanishes instead of sitting minimized. That state change raises Resize
                ' again and falls into the empty Normal case.
                If My.Settings("MinimumEqHidden") Then
                    '
                    Me.WindowState = FormWindowState.Normal
                    '
                    Me.Visible = False
                End If
            Case FormWindowState.Maximized
            Case Else
                Stop
        End Select
    End Sub
End Class
