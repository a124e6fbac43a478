''' <summary>
''' Reads the process command line, taking element 0 as the program's own path and each later
''' element as a switch. Element 0 fills the shared Execute* path fields and builds HelpMessage.
''' Because it always comes first, the help text exists before any switch is read. /F resets the
''' stored main-form position, and /H, /Help or /? shows help and ends the program. Anything else is
''' reported and skipped. DialogTitle must already be set, as Initialize does before calling this.
''' </summary>
Module ModuleStartCommandAcquisition

    ' 起動パラメータを適切に処理
    Public Sub StartCommandAcquisition(ByVal CallModule As String)

        Dim CurrentMethodName As String
        CurrentMethodName = System.Reflection.MethodBase.GetCurrentMethod.Name

        Dim CommandLineArgumentCounter As Integer = 0
        Dim CommandLineArgument As String

        For Each CommandLineArgument In System.Environment.GetCommandLineArgs

            ' Element 0 is the program's own path. Started by bare name, with no backslash, the path is
            ' the program's own folder; with no dot in the file name, the base is the whole name.
            If CommandLineArgumentCounter = 0 Then
                ExecutePathFileName = CommandLineArgument
                ExecutePathName = If(InStrRev(ExecutePathFileName, "\") = 0, Application.StartupPath, Left(ExecutePathFileName, InStrRev(ExecutePathFileName, "\") - 1))
                ExecuteFileName = Right(ExecutePathFileName, Len(ExecutePathFileName) - InStrRev(ExecutePathFileName, "\"))
                ExecuteBaseName = If(InStrRev(ExecuteFileName, ".") = 0, ExecuteFileName, Left(ExecuteFileName, InStrRev(ExecuteFileName, ".") - 1))

                HelpMessage = "フォルダー間のコピーをします。" & vbCrLf &
                              vbCrLf &
                              ExecuteFileName & " [ /F ] [ /H ] " & vbCrLf &
                              vbCrLf &
                              "        /F" & vbTab & "または  /FormPositionReset" & vbCrLf &
                              vbCrLf &
                              "          " & vbTab & "フォームの表示位置をリセットします。" & vbCrLf &
                              vbCrLf &
                              "        /H" & vbTab & "または  /Help  /?" & vbCrLf &
                              vbCrLf &
                              "          " & vbTab & "簡易説明を表示します。（この画面）" & vbCrLf &
                              vbCrLf &
                              "          " & vbTab & "詳細な説明は " & ManualFileName & " を見てください。"

            Else
                ' UCase on both sides makes every switch case-insensitive, so /formpositionreset
                ' matches /F's case.
                Select Case UCase(CommandLineArgument)
                    Case "/F", UCase("/FormPositionReset")
                        My.Settings.Item("FormMain_Left") = 300
                        My.Settings.Item("FormMain_Top") = 300

                    Case "/?", "/H", UCase("/Help")
                        MsgBox(HelpMessage, vbInformation, DialogTitle)
                        End

                    Case Else
                        MsgBox("起動パラメータ " & vbCrLf & vbCrLf &
                               "    '" & CommandLineArgument & "'" & vbCrLf & vbCrLf &
                               "        が判別できません。" & vbCrLf & vbCrLf &
                               "無視して続行します。" & vbCrLf & vbCrLf &
                               HelpMessage, vbInformation, DialogTitle)

                End Select

                ' Every switch, recognised or not, is appended with a trailing space, so a
                ' non-empty result always ends in a space.
                CommandLineArgumentAll += CommandLineArgument & " "

            End If

            CommandLineArgumentCounter += 1

        Next
    End Sub

End Module
