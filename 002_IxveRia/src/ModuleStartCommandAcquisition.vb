''' <summary>
''' Reads the command line that started the program. The first element is the program's own path,
''' which yields the path, file and base names and the help and guide texts that quote the file
''' name. Each later element is matched to a switch. A switch may set a shared flag, put saved form
''' positions back to 300, show help and end the process, or store a bank name; anything else is
''' reported as unknown and skipped. Every later element, known or not, is appended to
''' CommandLineArgumentAll.
''' </summary>
Module ModuleStartCommandAcquisition

    Public Sub StartCommandAcquisition(ByVal CallModule As String)                                                  ' コールモジュール名称
        Dim ThisMethod As String = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim ArgumentCount As Integer = 0                                                                            ' パラメータ番号
        Dim CommandArgument As String                                                                               ' 起動パラメータ

        '===============================================================================
        '       起動パラメータの取得と判定
        '===============================================================================
        For Each CommandArgument In Environment.GetCommandLineArgs()
            ' GetCommandLineArgs puts the program path first, so only ArgumentCount 0 takes this
            ' branch.
            If ArgumentCount = 0 Then
                '--------------------------------------------------
                '   実行プログラム名
                '--------------------------------------------------
                ExecutePathFileName = CommandArgument
                ' For C:\Tools\IxveRia.exe, InStrRev gives 9, so the path is "C:\Tools", the file is
                ' "IxveRia.exe" and the base is "IxveRia". Started by bare name, with no backslash,
                ' the path is the program's own folder; with no dot, the base is the whole name.
                ExecutePathName = If(InStrRev(ExecutePathFileName, "\") = 0, Application.StartupPath, Left(ExecutePathFileName, InStrRev(ExecutePathFileName, "\") - 1))
                ' With no backslash, InStrRev is 0 and the whole string becomes the file name.
                ExecuteFileName = Right(ExecutePathFileName, Len(ExecutePathFileName) - InStrRev(ExecutePathFileName, "\"))
                ExecuteBaseName = If(InStrRev(ExecuteFileName, ".") = 0, ExecuteFileName, Left(ExecuteFileName, InStrRev(ExecuteFileName, ".") - 1))

                ' Built before any switch is read, so /H and the unknown-switch message can both
                ' show it.
                HelpMessage = "フォルダー間のコピーをします。" & vbCrLf & vbCrLf &
                              ExecuteFileName & " [ /F ] [ /H ] " & vbCrLf & vbCrLf &
                              "        /F" & vbTab & "または  /FormPositionReset" & vbCrLf & vbCrLf &
                              "          " & vbTab & "フォームの表示位置をリセットします。" & vbCrLf & vbCrLf &
                              "        /H" & vbTab & "または  /Help  /?" & vbCrLf & vbCrLf &
                              "          " & vbTab & "簡易説明を表示します。（この画面）" & vbCrLf & vbCrLf &
                              "          " & vbTab & "詳細な説明は " & ManualFileName & " を見てください。"

                ' Guide text for a form; it quotes the program file name as it was started.
                FormGuideMessage = vbCrLf &
                                   " フォルダー間のコピーをします。" & vbCrLf & vbCrLf & vbCrLf &
                                   " コピー先のフォルダーは事前に作成してください。" & vbCrLf & vbCrLf & vbCrLf &
                                   " フォルダー名に %EnvironmentName% を含めると環境変数の値に置き替えます。" & vbCrLf & vbCrLf & vbCrLf &
                                   " フォルダー名に #N_DayOfWeek# を含めると次のように置き替えます。" & vbCrLf & vbCrLf &
                                   "     0_Sun  1_Mon  2_Tue  3_Wed  4_Thu  5_Fri  6_Sat" & vbCrLf & vbCrLf &
                                   " 前日の曜日にしたいときは AdjustmentDated に -1 を指定してください。" & vbCrLf & vbCrLf &
                                   "     設定した値はフォームを閉じたとき および Reset で消去されます。" & vbCrLf & vbCrLf & vbCrLf &
                                   " 起動パラメータ" & vbCrLf & vbCrLf &
                                   "     " & ExecuteFileName & " [ /F ] [ /H ] " & vbCrLf & vbCrLf &
                                   "     フォルダー間のコピーをします。" & vbCrLf & vbCrLf &
                                   "     /F  または  /FormPositionReset" & vbCrLf & vbCrLf &
                                   "         フォームの表示位置をリセットします。" & vbCrLf & vbCrLf &
                                   "         フォーム左上が、画面の左から300、上から300の位置に表示されます。" & vbCrLf & vbCrLf &
                                   "     /H  または  /Help  /?" & vbCrLf & vbCrLf &
                                   "         簡易説明を表示します。"
            Else
                '--------------------------------------------------
                '   起動パラメータの判定
                '--------------------------------------------------
                Select Case UCase(CommandArgument)
                    ' Both sides are upper-cased, so /autorun, /AUTORUN and /AutoRun all match.
                    Case UCase("/AutoRun")
                        AutoRunFlag = True
                    Case UCase("/AutoClose")
                        AutoCloseFlag = True
                    Case UCase("/FormSettingShow")
                        FormSettingShowFlag = True
                    ' Writes 300 into all eight saved left and top positions of the four forms in
                    ' My.Settings.
                    Case "/F", UCase("/FormPositionReset")
                        My.Settings("FormMain_Left") = 300
                        My.Settings("FormMain_Top") = 300
                        My.Settings("FormSetting_Left") = 300
                        My.Settings("FormSetting_Top") = 300
                        My.Settings("FormGuide_Left") = 300
                        My.Settings("FormGuide_Top") = 300
                        My.Settings("FormAdmin_Left") = 300
                        My.Settings("FormAdmin_Top") = 300
                    Case UCase("/Extra")
                        ExtraFlag = True
                    Case "/?", "/H", UCase("/Help")
                        ' Help is shown and End stops the process, so any arguments after this one
                        ' are never read.
                        MsgBox(HelpMessage, vbInformation, DialogTitle)
                        End
                    Case Else
                        ' Compared without upper-casing, so only the exact spelling /LogOut turns
                        ' logging on; other spellings reach the unknown-switch message.
                        If CommandArgument = "/LogOut" Then
                            LogOutFlag = True
                        ElseIf Left(UCase(CommandArgument), 13) = UCase("/SetBankName=") Then
                            ' "/SetBankName=" is 13 characters, so everything after it is the
                            ' value. For /SetBankName="Main" the value is first "Main" with its
                            ' quotes, and the lines below strip one quote from each end.
                            SetBankName = Right(CommandArgument, Len(CommandArgument) - 13)
                            ' The leading and trailing quotes are checked separately, so a value
                            ' quoted on one side only loses just that quote.
                            If Left(SetBankName, 1) = """" Then
                                SetBankName = Right(SetBankName, Len(SetBankName) - 1)
                            End If
                            If Right(SetBankName, 1) = """" Then
                                SetBankName = Left(SetBankName, Len(SetBankName) - 1)
                            End If
                        Else
                            ' An unknown switch is reported together with the help text, then
                            ' skipped while parsing goes on.
                            MsgBox("起動パラメータ " & vbCrLf & vbCrLf &
                                   "    '" & CommandArgument & "'" & vbCrLf & vbCrLf &
                                   "        が判別できません。" & vbCrLf & vbCrLf &
                                   "無視して続行します。" & vbCrLf & vbCrLf &
                                   HelpMessage, vbInformation, DialogTitle)
                        End If
                End Select
                ' Reached for every argument after the first, recognized or not, each followed by
                ' one space.
                CommandLineArgumentAll = CommandLineArgumentAll & CommandArgument & " "
            End If
            ArgumentCount = ArgumentCount + 1
        Next
    End Sub
End Module
