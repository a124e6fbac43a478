' Declares the fields of a Windows Forms window: a close button, numbered groups of picture boxes,
' and arrays that can hold pictures, labels and buttons so they can be reached by index instead of
' by name. Each control field is declared WithEvents, so any method whose Handles clause names the
' field is bound to that control's events, and assigning a different control to the field moves
' those bindings to the new instance. Because the class is partial, these declarations join the
' form's other members into one class at compile time. The array fields start as Nothing and
' cannot be indexed until they are assigned.
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region "「クラス変数」"
    ''' <summary> PictureBox配列 </summary>
    Dim PictureBoxArray() As PictureBox
    ''' <summary> カラーX表示ラベル配列 </summary>
    Dim LabelArrayX() As Label
    ''' <summary> カラーY表示ラベル配列 </summary>
    Dim LabelArrayY() As Label
    ''' <summary> カラーZ表示ラベル配列 </summary>
    Dim LabelArrayZ() As Label
    ''' <summary> カラーX変更ボタン配列 </summary>
    Dim ButtonArrayX() As Button
    ''' <summary> カラーY変更ボタン配列 </summary>
    Dim ButtonArrayY() As Button
    ''' <summary> カラーZ変更ボタン配列 </summary>
    Dim ButtonArrayZ() As Button
    ''' <summary> カラーZBar変更ボタン配列 </summary>
    Dim ButtonArrayZs() As Button
    ''' <summary> カラーアルファ変更ボタン配列 </summary>
    Dim ButtonArrayA() As Button
    ''' <summary> カラーアルファBar変更ボタン配列 </summary>
    Dim ButtonArrayAs() As Button
    ''' <summary> サンプルサイズ変更ボタン配列/オン </summary>
    Dim ButtonSampleOnArray() As Button
    ''' <summary> サンプルサイズ変更ボタン配列/オフ </summary>
    Dim ButtonSampleOffArray() As Button

#End Region

    ''' <summary>
    ''' Container field of the standard designer pattern for components that are not controls; it
    ''' starts as Nothing until something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Picture box names carry two two-digit numbers: the first counts the box within a group and
    ''' the second names the group, so PictureBox0101 through PictureBox1601 make up group 01.
    ''' </summary>
    Friend WithEvents PictureBox0101 As PictureBox
    ''' <summary>
    ''' Friend makes each control field reachable from any code in the same assembly, not only from
    ''' this form.
    ''' </summary>
    Friend WithEvents ButtonClose As Button
    Friend WithEvents PictureBox0201 As PictureBox
    Friend WithEvents PictureBox0301 As PictureBox
    Friend WithEvents PictureBox0401 As PictureBox
    Friend WithEvents PictureBox0501 As PictureBox
    Friend WithEvents PictureBox0601 As PictureBox
    Friend WithEvents PictureBox0701 As PictureBox
    Friend WithEvents PictureBox0801 As PictureBox
    Friend WithEvents PictureBox0901 As PictureBox
    Friend WithEvents PictureBox1001 As PictureBox
    Friend WithEvents PictureBox1101 As PictureBox
    Friend WithEvents PictureBox1201 As PictureBox
    Friend WithEvents PictureBox1301 As PictureBox
    Friend WithEvents PictureBox1401 As PictureBox
    Friend WithEvents PictureBox1501 As PictureBox
    Friend WithEvents PictureBox1601 As PictureBox
    ''' <summary>
    ''' Group 02 repeats the same pattern, running from PictureBox0102 to PictureBox1602 for sixteen
    ''' fields.
    ''' </summary>
    Friend WithEvents PictureBox0102 As PictureBox
    Friend WithEvents PictureBox0202 As PictureBox
    Friend WithEvents PictureBox0302 As PictureBox
    Friend WithEvents PictureBox0402 As PictureBox
    Friend WithEvents PictureBox0502 As PictureBox
    Friend WithEvents PictureBox0602 As PictureBox
    Friend WithEvents PictureBox0702 As PictureBox
    Friend WithEvents PictureBox0802 As PictureBox
    Friend WithEvents PictureBox0902 As PictureBox
    Friend WithEvents PictureBox1002 As PictureBox
    Friend WithEvents PictureBox1102 As PictureBox
    Friend WithEvents PictureBox1202 As PictureBox
    Friend WithEvents PictureBox1302 As PictureBox
    Friend WithEvents PictureBox1402 As PictureBox
    Friend WithEvents PictureBox1502 As PictureBox
    Friend WithEvents PictureBox1602 As PictureBox
    ''' <summary>
    ''' Group 05 follows group 02 in declaration order; the order of these declarations does not
    ''' matter, because each field is reached by its own name.
    ''' </summary>
    Friend WithEvents PictureBox0105 As PictureBox
    Friend WithEvents PictureBox0205 As PictureBox
    Friend WithEvents PictureBox0305 As PictureBox
    Friend WithEvents PictureBox0405 As PictureBox
    Friend WithEvents PictureBox0505 As PictureBox
    Friend WithEvents PictureBox0605 As PictureBox
    Friend WithEvents PictureBox0705 As PictureBox
    Friend WithEvents PictureBox0805 As PictureBox
    Friend WithEvents PictureBox0905 As PictureBox
    Friend WithEvents PictureBox1005 As PictureBox
    Friend WithEvents PictureBox1105 As PictureBox
    Friend WithEvents PictureBox1205 As PictureBox
    Friend WithEvents PictureBox1305 As PictureBox
    Friend WithEvents PictureBox1405 As PictureBox
    Friend WithEvents PictureBox1505 As PictureBox
    Friend WithEvents PictureBox1605 As PictureBox
    ''' <summary>
    ''' Group 06 again holds sixteen fields, numbered 01 to 16 in their first two digits.
    ''' </summary>
    Friend WithEvents PictureBox0106 As PictureBox
    Friend WithEvents PictureBox0206 As PictureBox
    Friend WithEvents PictureBox0306 As PictureBox
    Friend WithEvents PictureBox0406 As PictureBox
    Friend WithEvents PictureBox0506 As PictureBox
    Friend WithEvents PictureBox0606 As PictureBox
    Friend WithEvents PictureBox0706 As PictureBox
    Friend WithEvents PictureBox0806 As PictureBox
    Friend WithEvents PictureBox0906 As PictureBox
    Friend WithEvents PictureBox1006 As PictureBox
    Friend WithEvents PictureBox1106 As PictureBox
    Friend WithEvents PictureBox1206 As PictureBox
    Friend WithEvents PictureBox1306 As PictureBox
    Friend WithEvents PictureBox1406 As PictureBox
    Friend WithEvents PictureBox1506 As PictureBox
    Friend WithEvents PictureBox1606 As PictureBox
    ''' <summary>
    ''' Group 03 comes last and runs only from PictureBox0103 to PictureBox0703, which is seven
    ''' fields, while groups 01, 02, 05 and 06 each hold sixteen.
    ''' </summary>
    Friend WithEvents PictureBox0103 As PictureBox
    Friend WithEvents PictureBox0203 As PictureBox
    Friend WithEvents PictureBox0303 As PictureBox
    Friend WithEvents PictureBox0403 As PictureBox
    Friend WithEvents PictureBox0503 As PictureBox
    Friend WithEvents PictureBox0603 As PictureBox
    Friend WithEvents PictureBox0703 As PictureBox
End Class
