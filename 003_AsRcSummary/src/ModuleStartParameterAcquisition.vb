' Reads the command line and turns it into program state. The first argument, the executable path,
' yields ExecutePathName, ExecuteFileName, ExecuteBaseName and the help text. Each later argument
' is matched case-insensitively against the switches. If instead it looks like an absolute or UNC
' path, it is placed in the input or output text box on FormMain. Message boxes use DialogTitle,
' so Initialize sets it before calling here.
Option Explicit On
Option Strict On

Imports Microsoft

Module ModuleStartParameterAcquisition
    Sub StartParameterAcquisition(CallModule As String)
        Dim ParameterCount As Integer = 0
        Dim Parameter As String

        ' Clearing first means the boxes show only paths given on this command line.
        FormMain.TextBoxInput.Text = ""
        FormMain.TextBoxOutput.Text = ""

        For Each Parameter In System.Environment.GetCommandLineArgs
            If ParameterCount = 0 Then
                ExecutePathFileName = Parameter
                ' For "C:\Tools\AsRcSummary.exe": path "C:\Tools", file "AsRcSummary.exe", base
                ' "AsRcSummary". Started by bare name, as "AsRcSummary", the path is the program's
                ' own folder and the base is the whole name.
                ExecutePathName = If(InStrRev(ExecutePathFileName, "\", , CompareMethod.Binary) = 0, Application.StartupPath, Left(ExecutePathFileName, InStrRev(ExecutePathFileName, "\", , CompareMethod.Binary) - 1))
                ExecuteFileName = Microsoft.VisualBasic.Strings.Right(ExecutePathFileName, Microsoft.VisualBasic.Strings.Len(ExecutePathFileName) - InStrRev(ExecutePathFileName, "\", , CompareMethod.Binary))
                ' Strips only after the last dot, so "My.Tool.exe" gives "My.Tool".
                ExecuteBaseName = If(InStrRev(ExecuteFileName, ".", , CompareMethod.Binary) = 0, ExecuteFileName, Left(ExecuteFileName, InStrRev(ExecuteFileName, ".", , CompareMethod.Binary) - 1))

                ' Built while handling the first argument, which always comes first, so it is
                ' ready before any /H switch is read.
                HelpMessage = "robocopy.exe のログ出力を整形・要約します。" _
                    & vbNewLine & vbNewLine _
                    & ExecuteFileName & " [ /F ] [ /H ]" _
                    & vbNewLine & vbNewLine _
                    & "    /F または /FormPositionReset" _
                    & vbNewLine & vbNewLine _
                    & "        フォームの表示位置をリセットします。" _
                    & vbNewLine & vbNewLine _
                    & "    /H または /Help  /?" _
                    & vbNewLine & vbNewLine _
                    & "        簡易説明を表示します。（この画面）" _
                    & vbNewLine & vbNewLine _
                    & "        詳細な説明は " & ManualFileName & " を見てください。"
            Else

                Select Case UCase(Parameter)
                    Case "/F", UCase("/FormPositionReset")
                        My.Settings.Item("FormMain_Left") = 300
                        My.Settings.Item("FormMain_Top") = 300
                    Case "/?", "/H", UCase("/Help")
                        ' After the box closes, End stops the program, so later arguments are
                        ' never processed.
                        MsgBox(HelpMessage, MsgBoxStyle.Information, DialogTitle)
                        End
                    Case "/WAIT"
                        WaitFlag = True
                    Case "/EXTRA"
                        ExtraFlag = True
                    Case Else
                        ' Treats "\\server\share\log.txt" (leading "\\") and "D:\log.txt" (colon
                        ' second) as paths; a relative name such as "log.txt" falls through to the
                        ' warning.
                        If Left(Parameter, 2) = "\\" Or Mid(Parameter, 2, 1) = ":" Then
                            ' The first path becomes the input and the second the output; a third
                            ' or later path is ignored.
                            If FormMain.TextBoxInput.Text = "" Then
                                FormMain.TextBoxInput.Text = Parameter
                            Else
                                If FormMain.TextBoxOutput.Text = "" Then
                                    FormMain.TextBoxOutput.Text = Parameter
                                End If
                            End If
                        Else
                            MsgBox("起動パラメータ " & vbCrLf & vbCrLf & "    '" & Parameter & "'" & vbCrLf & vbCrLf & "        が判別できません。", MsgBoxStyle.Information, DialogTitle)
                        End If
                End Select

                ' Collects every argument after the first, recognized or not, each followed by a
                ' space.
                CommandLineArgumentAll = CommandLineArgumentAll & Parameter & " "
            End If

            ParameterCount = ParameterCount + 1
        Next Parameter

    End Sub

End Module
