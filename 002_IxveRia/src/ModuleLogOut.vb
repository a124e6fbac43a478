' Appends one timestamped line per call to a Shift_JIS text file on the desktop, but only while
' LogOutFlag is True; with the flag off, calls do nothing and no file is made. The file name is
' fixed on the first logged call, so all lines of a run share one file.
Imports System.IO                                                       ' StreamReader, StreamWriter
Imports System.Globalization

Module ModuleLogOut
    Private LogOutPathName As String = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
    Private LogOutFileName As String = ""
    ''' <summary>
    ''' Computed with en-US abbreviations (Sun, Mon, ...), and again for each entry, so it follows
    ''' the date if a run passes midnight.
    ''' </summary>
    Private DayOfWeek As String = (Now().ToString("ddd", CultureInfo.CreateSpecificCulture("en-US")))

    Public Sub LogOut(ByVal CallModule As String, ByVal LogData As String)      ' コールモジュール名, ログデータ

        Dim ThisMethod As String = System.Reflection.MethodBase.GetCurrentMethod.Name
        '===============================================================================
        '       ログ出力処理
        '===============================================================================
        If LogOutFlag Then
            DayOfWeek = Now().ToString("ddd", CultureInfo.CreateSpecificCulture("en-US"))
            If LogOutFileName = "" Then
                ' Two spaces surround the weekday here, and the name uses ProgramTitle as it
                ' stands at this first call.
                LogOutFileName = ProgramTitle & " " & Format(Now(), "yyyy_MM_dd") & "  " & DayOfWeek & "  " & (DateTime.Now.ToString("HH_mm_ss")) & " LogOut.txt"
            End If
            ' True opens the file for append, so each call adds to it; the writer is closed after
            ' each line.
            Dim sw As New StreamWriter(LogOutPathName & "\" & LogOutFileName, True, System.Text.Encoding.GetEncoding("Shift_JIS"))
            sw.Write(Format(Now(), "yyyy/MM/dd") & "  " & DayOfWeek & "  " & (DateTime.Now.ToString("HH:mm:ss.fff")) & "  " & LogData & vbCrLf)
            sw.Close()
        End If
    End Sub
End Module
