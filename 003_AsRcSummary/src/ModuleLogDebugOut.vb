' Appends timestamped diagnostic lines to a Shift_JIS text file on the desktop. Each call opens
' the file in append mode, writes one line and closes it. The file name is chosen on the first
' call and reused for the rest of the run.
Option Explicit On

Imports System.Windows.Forms
Imports Microsoft


Module ModuleLogDebugOut
    Dim DebugOutPathName = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
    Dim DebugOutFileName = ""
    ''' <summary>
    ''' Computed in en-US, so the weekday is English on any system, and again for each line, so it
    ''' follows the date after midnight.
    ''' </summary>
    Dim DayOfWeek As String = Now.ToString("ddd", System.Globalization.CultureInfo.CreateSpecificCulture("en-US"))
    Dim DebugOutFlag As Boolean = True

    Sub LogDebugOut(CallModule As String, DebugOutData As String)
        Dim ThisMethod As String = System.Reflection.MethodBase.GetCurrentMethod.Name

        If DebugOutFlag Then
            DayOfWeek = Now.ToString("ddd", System.Globalization.CultureInfo.CreateSpecificCulture("en-US"))
            If DebugOutFileName = "" Then

                ' Built from ProgramTitle and the date and time of the first call, so one run
                ' writes one file, even past midnight.
                DebugOutFileName = ModuleInitialize.ProgramTitle & " " & Format(Now, "yyyy_MM_dd") & "  " & DayOfWeek & "  " & System.DateTime.Now.ToString("HH_mm_ss") & " DebugOut.txt"
            End If
            Dim sw As New System.IO.StreamWriter(DebugOutPathName & "\" & DebugOutFileName, True, System.Text.Encoding.GetEncoding("Shift_jis"))

            ' Pads short names to 28 characters so the data column lines up; longer names are
            ' written whole.
            If Len(CallModule) <= 28 Then
                CallModule = Left(CallModule & Space(28), 28)
            End If

            sw.Write(Format$(Now, "yyyy/MM/dd") & "  " & DayOfWeek & "  " & System.DateTime.Now.ToString("HH:mm:ss.fff") & "  " & CallModule & "  " & DebugOutData & vbCrLf)

            sw.Close()
        End If
    End Sub

End Module
