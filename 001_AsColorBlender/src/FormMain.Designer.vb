Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PictureBox0101 = New System.Windows.Forms.PictureBox()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.PictureBox0201 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0301 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0401 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0501 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0601 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0701 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0801 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0901 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1001 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1101 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1201 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1301 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1401 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1501 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1601 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0102 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0202 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0302 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0402 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0502 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0602 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0702 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0802 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0902 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1002 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1102 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1202 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1302 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1402 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1502 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1602 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0105 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0205 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0305 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0405 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0505 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0605 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0705 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0805 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0905 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1005 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1105 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1205 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1305 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1405 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1505 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1605 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0106 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0206 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0306 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0406 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0506 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0606 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0706 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0806 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0906 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1006 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1106 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1206 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1306 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1406 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1506 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1606 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0103 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0203 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0303 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0403 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0503 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0603 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0703 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0803 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0903 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1003 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1103 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1203 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1303 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1403 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1503 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1603 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0104 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0204 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0304 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0404 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0504 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0604 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0704 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0804 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0904 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1004 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1104 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1204 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1304 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1404 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1504 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1604 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0107 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0207 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0307 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0407 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0507 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0607 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0707 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0807 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0907 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1007 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1107 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1207 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1307 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1407 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1507 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1607 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0108 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0208 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0308 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0408 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0508 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0608 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0708 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0808 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0908 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1008 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1108 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1208 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1308 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1408 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1508 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1608 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0109 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0209 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0309 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0409 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0509 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0609 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0709 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0809 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0909 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1009 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1109 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1209 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1309 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1409 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1509 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1609 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0110 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0210 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0310 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0410 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0510 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0610 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0710 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0810 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0910 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1010 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1110 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1210 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1310 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1410 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1510 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1610 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0111 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0211 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0311 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0411 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0511 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0611 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0711 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0811 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0911 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1011 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1111 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1211 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1311 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1411 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1511 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1611 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0112 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0212 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0312 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0412 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0512 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0612 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0712 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0812 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0912 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1012 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1112 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1212 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1312 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1412 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1512 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1612 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0113 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0213 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0313 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0413 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0513 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0613 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0713 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0813 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0913 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1013 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1113 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1213 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1313 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1413 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1513 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1613 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0114 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0214 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0314 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0414 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0514 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0614 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0714 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0814 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0914 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1014 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1114 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1214 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1314 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1414 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1514 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1614 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0115 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0215 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0315 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0415 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0515 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0615 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0715 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0815 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0915 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1015 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1115 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1215 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1315 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1415 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1515 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1615 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0116 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0216 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0316 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0416 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0516 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0616 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0716 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0816 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0916 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1016 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1116 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1216 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1316 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1416 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1516 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1616 = New System.Windows.Forms.PictureBox()
        Me.LabelX01 = New System.Windows.Forms.Label()
        Me.LabelX02 = New System.Windows.Forms.Label()
        Me.LabelX03 = New System.Windows.Forms.Label()
        Me.LabelX04 = New System.Windows.Forms.Label()
        Me.LabelX08 = New System.Windows.Forms.Label()
        Me.LabelX07 = New System.Windows.Forms.Label()
        Me.LabelX06 = New System.Windows.Forms.Label()
        Me.LabelX05 = New System.Windows.Forms.Label()
        Me.LabelX12 = New System.Windows.Forms.Label()
        Me.LabelX11 = New System.Windows.Forms.Label()
        Me.LabelX10 = New System.Windows.Forms.Label()
        Me.LabelX09 = New System.Windows.Forms.Label()
        Me.LabelX16 = New System.Windows.Forms.Label()
        Me.LabelX15 = New System.Windows.Forms.Label()
        Me.LabelX14 = New System.Windows.Forms.Label()
        Me.LabelX13 = New System.Windows.Forms.Label()
        Me.LabelY01 = New System.Windows.Forms.Label()
        Me.LabelY02 = New System.Windows.Forms.Label()
        Me.LabelY03 = New System.Windows.Forms.Label()
        Me.LabelY04 = New System.Windows.Forms.Label()
        Me.LabelY08 = New System.Windows.Forms.Label()
        Me.LabelY07 = New System.Windows.Forms.Label()
        Me.LabelY06 = New System.Windows.Forms.Label()
        Me.LabelY05 = New System.Windows.Forms.Label()
        Me.LabelY12 = New System.Windows.Forms.Label()
        Me.LabelY11 = New System.Windows.Forms.Label()
        Me.LabelY10 = New System.Windows.Forms.Label()
        Me.LabelY09 = New System.Windows.Forms.Label()
        Me.LabelY16 = New System.Windows.Forms.Label()
        Me.LabelY15 = New System.Windows.Forms.Label()
        Me.LabelY14 = New System.Windows.Forms.Label()
        Me.LabelY13 = New System.Windows.Forms.Label()
        Me.ButtonX000 = New System.Windows.Forms.Button()
        Me.ButtonX016 = New System.Windows.Forms.Button()
        Me.ButtonX032 = New System.Windows.Forms.Button()
        Me.ButtonX048 = New System.Windows.Forms.Button()
        Me.ButtonX112 = New System.Windows.Forms.Button()
        Me.ButtonX096 = New System.Windows.Forms.Button()
        Me.ButtonX080 = New System.Windows.Forms.Button()
        Me.ButtonX064 = New System.Windows.Forms.Button()
        Me.ButtonX176 = New System.Windows.Forms.Button()
        Me.ButtonX160 = New System.Windows.Forms.Button()
        Me.ButtonX144 = New System.Windows.Forms.Button()
        Me.ButtonX128 = New System.Windows.Forms.Button()
        Me.ButtonX240 = New System.Windows.Forms.Button()
        Me.ButtonX224 = New System.Windows.Forms.Button()
        Me.ButtonX208 = New System.Windows.Forms.Button()
        Me.ButtonX192 = New System.Windows.Forms.Button()
        Me.ButtonZ240 = New System.Windows.Forms.Button()
        Me.ButtonZ224 = New System.Windows.Forms.Button()
        Me.ButtonZ208 = New System.Windows.Forms.Button()
        Me.ButtonZ192 = New System.Windows.Forms.Button()
        Me.ButtonZ176 = New System.Windows.Forms.Button()
        Me.ButtonZ160 = New System.Windows.Forms.Button()
        Me.ButtonZ144 = New System.Windows.Forms.Button()
        Me.ButtonZ128 = New System.Windows.Forms.Button()
        Me.ButtonZ112 = New System.Windows.Forms.Button()
        Me.ButtonZ096 = New System.Windows.Forms.Button()
        Me.ButtonZ080 = New System.Windows.Forms.Button()
        Me.ButtonZ064 = New System.Windows.Forms.Button()
        Me.ButtonZ048 = New System.Windows.Forms.Button()
        Me.ButtonZ032 = New System.Windows.Forms.Button()
        Me.ButtonZ016 = New System.Windows.Forms.Button()
        Me.ButtonZ000 = New System.Windows.Forms.Button()
        Me.ButtonY240 = New System.Windows.Forms.Button()
        Me.ButtonY224 = New System.Windows.Forms.Button()
        Me.ButtonY208 = New System.Windows.Forms.Button()
        Me.ButtonY192 = New System.Windows.Forms.Button()
        Me.ButtonY176 = New System.Windows.Forms.Button()
        Me.ButtonY160 = New System.Windows.Forms.Button()
        Me.ButtonY144 = New System.Windows.Forms.Button()
        Me.ButtonY128 = New System.Windows.Forms.Button()
        Me.ButtonY112 = New System.Windows.Forms.Button()
        Me.ButtonY096 = New System.Windows.Forms.Button()
        Me.ButtonY080 = New System.Windows.Forms.Button()
        Me.ButtonY064 = New System.Windows.Forms.Button()
        Me.ButtonY048 = New System.Windows.Forms.Button()
        Me.ButtonY032 = New System.Windows.Forms.Button()
        Me.ButtonY016 = New System.Windows.Forms.Button()
        Me.ButtonY000 = New System.Windows.Forms.Button()
        Me.ButtonZ15 = New System.Windows.Forms.Button()
        Me.ButtonZ14 = New System.Windows.Forms.Button()
        Me.ButtonZ13 = New System.Windows.Forms.Button()
        Me.ButtonZ12 = New System.Windows.Forms.Button()
        Me.ButtonZ11 = New System.Windows.Forms.Button()
        Me.ButtonZ10 = New System.Windows.Forms.Button()
        Me.ButtonZ09 = New System.Windows.Forms.Button()
        Me.ButtonZ08 = New System.Windows.Forms.Button()
        Me.ButtonZ07 = New System.Windows.Forms.Button()
        Me.ButtonZ06 = New System.Windows.Forms.Button()
        Me.ButtonZ05 = New System.Windows.Forms.Button()
        Me.ButtonZ04 = New System.Windows.Forms.Button()
        Me.ButtonZ03 = New System.Windows.Forms.Button()
        Me.ButtonZ02 = New System.Windows.Forms.Button()
        Me.ButtonZ01 = New System.Windows.Forms.Button()
        Me.ButtonZ00 = New System.Windows.Forms.Button()
        Me.ButtonXRed = New System.Windows.Forms.Button()
        Me.ButtonYRed = New System.Windows.Forms.Button()
        Me.ButtonXBlue = New System.Windows.Forms.Button()
        Me.ButtonYBlue = New System.Windows.Forms.Button()
        Me.ButtonXGreen = New System.Windows.Forms.Button()
        Me.ButtonYGreen = New System.Windows.Forms.Button()
        Me.TextBoxZ = New System.Windows.Forms.TextBox()
        Me.LabelColorZ = New System.Windows.Forms.Label()
        Me.LabelColorX = New System.Windows.Forms.Label()
        Me.ComboBoxStep = New System.Windows.Forms.ComboBox()
        Me.TextBoxStep = New System.Windows.Forms.TextBox()
        Me.LabelStep = New System.Windows.Forms.Label()
        Me.PictureBoxSizeChange = New System.Windows.Forms.PictureBox()
        Me.ButtonA15 = New System.Windows.Forms.Button()
        Me.ButtonA14 = New System.Windows.Forms.Button()
        Me.ButtonA13 = New System.Windows.Forms.Button()
        Me.ButtonA12 = New System.Windows.Forms.Button()
        Me.ButtonA11 = New System.Windows.Forms.Button()
        Me.ButtonA10 = New System.Windows.Forms.Button()
        Me.ButtonA09 = New System.Windows.Forms.Button()
        Me.ButtonA08 = New System.Windows.Forms.Button()
        Me.ButtonA07 = New System.Windows.Forms.Button()
        Me.ButtonA06 = New System.Windows.Forms.Button()
        Me.ButtonA05 = New System.Windows.Forms.Button()
        Me.ButtonA04 = New System.Windows.Forms.Button()
        Me.ButtonA03 = New System.Windows.Forms.Button()
        Me.ButtonA02 = New System.Windows.Forms.Button()
        Me.ButtonA01 = New System.Windows.Forms.Button()
        Me.ButtonA00 = New System.Windows.Forms.Button()
        Me.ButtonA240 = New System.Windows.Forms.Button()
        Me.ButtonA224 = New System.Windows.Forms.Button()
        Me.ButtonA208 = New System.Windows.Forms.Button()
        Me.ButtonA192 = New System.Windows.Forms.Button()
        Me.ButtonA176 = New System.Windows.Forms.Button()
        Me.ButtonA160 = New System.Windows.Forms.Button()
        Me.ButtonA144 = New System.Windows.Forms.Button()
        Me.ButtonA128 = New System.Windows.Forms.Button()
        Me.ButtonA112 = New System.Windows.Forms.Button()
        Me.ButtonA096 = New System.Windows.Forms.Button()
        Me.ButtonA080 = New System.Windows.Forms.Button()
        Me.ButtonA064 = New System.Windows.Forms.Button()
        Me.ButtonA048 = New System.Windows.Forms.Button()
        Me.ButtonA032 = New System.Windows.Forms.Button()
        Me.ButtonA016 = New System.Windows.Forms.Button()
        Me.ButtonA000 = New System.Windows.Forms.Button()
        Me.LabelAlpha = New System.Windows.Forms.Label()
        Me.TextBoxAlpha = New System.Windows.Forms.TextBox()
        Me.LabelColorY = New System.Windows.Forms.Label()
        Me.Button00on = New System.Windows.Forms.Button()
        Me.Button00off = New System.Windows.Forms.Button()
        Me.Button01on = New System.Windows.Forms.Button()
        Me.Button01off = New System.Windows.Forms.Button()
        Me.Button02on = New System.Windows.Forms.Button()
        Me.Button02off = New System.Windows.Forms.Button()
        Me.Button03off = New System.Windows.Forms.Button()
        Me.Button04on = New System.Windows.Forms.Button()
        Me.Button05on = New System.Windows.Forms.Button()
        Me.Button06on = New System.Windows.Forms.Button()
        Me.Button07on = New System.Windows.Forms.Button()
        Me.Button04off = New System.Windows.Forms.Button()
        Me.Button05off = New System.Windows.Forms.Button()
        Me.Button06off = New System.Windows.Forms.Button()
        Me.Button07off = New System.Windows.Forms.Button()
        Me.LabelAlphaOn = New System.Windows.Forms.Label()
        Me.LabelRed = New System.Windows.Forms.Label()
        Me.LabelGreen = New System.Windows.Forms.Label()
        Me.LabelBlue = New System.Windows.Forms.Label()
        Me.TextBoxOnBlue = New System.Windows.Forms.TextBox()
        Me.TextBoxOnGreen = New System.Windows.Forms.TextBox()
        Me.TextBoxOnRed = New System.Windows.Forms.TextBox()
        Me.TextBoxOnAlpha = New System.Windows.Forms.TextBox()
        Me.TextBoxOffAlpha = New System.Windows.Forms.TextBox()
        Me.TextBoxOffRed = New System.Windows.Forms.TextBox()
        Me.TextBoxOffGreen = New System.Windows.Forms.TextBox()
        Me.TextBoxOffBlue = New System.Windows.Forms.TextBox()
        Me.RadioButtonOn = New System.Windows.Forms.RadioButton()
        Me.RadioButtonOff = New System.Windows.Forms.RadioButton()
        Me.RadioButtonNon = New System.Windows.Forms.RadioButton()
        Me.ButtonSetting = New System.Windows.Forms.Button()
        Me.LabelAlpha2 = New System.Windows.Forms.Label()
        Me.TextBoxAlpha2 = New System.Windows.Forms.TextBox()
        Me.TextBoxRed2 = New System.Windows.Forms.TextBox()
        Me.TextBoxGreen2 = New System.Windows.Forms.TextBox()
        Me.TextBoxBlue2 = New System.Windows.Forms.TextBox()
        Me.LabelRed2 = New System.Windows.Forms.Label()
        Me.LabelGreen2 = New System.Windows.Forms.Label()
        Me.LabelBlue2 = New System.Windows.Forms.Label()
        Me.Button03on = New System.Windows.Forms.Button()
        CType(Me.PictureBox0101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0201, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0301, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0401, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0501, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0601, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0701, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0801, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0901, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1001, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1201, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1301, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1401, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1501, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1601, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0302, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0402, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0502, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0602, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0702, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0802, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0902, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1002, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1302, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1402, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1502, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1602, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0305, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0405, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0505, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0605, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0705, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0805, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0905, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1005, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1305, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1405, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1505, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1605, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0306, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0406, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0506, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0606, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0706, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0806, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0906, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1006, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1306, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1406, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1506, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1606, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0303, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0403, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0503, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0603, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0703, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0803, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0903, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1003, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1303, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1403, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1503, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1603, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0204, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0304, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0404, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0504, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0604, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0704, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0804, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0904, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1004, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1204, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1304, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1404, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1504, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1604, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0207, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0307, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0407, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0507, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0607, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0707, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0807, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0907, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1007, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1207, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1307, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1407, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1507, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1607, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0208, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0308, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0408, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0508, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0608, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0708, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0808, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0908, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1008, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1208, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1308, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1408, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1508, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1608, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0309, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0409, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0509, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0609, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0709, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0809, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0909, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1009, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1309, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1409, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1509, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1609, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0310, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0410, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0510, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0610, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0710, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0810, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0910, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1010, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1310, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1410, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1510, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1610, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0311, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0411, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0511, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0611, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0711, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0811, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0911, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1011, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1311, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1411, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1511, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1611, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0312, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0412, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0512, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0612, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0712, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0812, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0912, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1012, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1312, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1412, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1512, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1612, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0313, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0413, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0513, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0613, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0713, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0813, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0913, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1013, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1313, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1413, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1513, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1613, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0314, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0414, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0514, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0614, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0714, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0814, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0914, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1014, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1314, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1414, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1514, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1614, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0315, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0415, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0515, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0615, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0715, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0815, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0915, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1015, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1315, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1415, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1515, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1615, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0316, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0416, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0516, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0616, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0716, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0816, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0916, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1016, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1316, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1416, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1516, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1616, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxSizeChange, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox0101
        '
        Me.PictureBox0101.Location = New System.Drawing.Point(103, 80)
        Me.PictureBox0101.Name = "PictureBox0101"
        Me.PictureBox0101.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0101.TabIndex = 0
        Me.PictureBox0101.TabStop = False
        '
        'ButtonClose
        '
        Me.ButtonClose.BackColor = System.Drawing.Color.SkyBlue
        Me.ButtonClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonClose.Location = New System.Drawing.Point(623, 629)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(60, 30)
        Me.ButtonClose.TabIndex = 1
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = False
        '
        'PictureBox0201
        '
        Me.PictureBox0201.Location = New System.Drawing.Point(133, 80)
        Me.PictureBox0201.Name = "PictureBox0201"
        Me.PictureBox0201.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0201.TabIndex = 8
        Me.PictureBox0201.TabStop = False
        '
        'PictureBox0301
        '
        Me.PictureBox0301.Location = New System.Drawing.Point(163, 80)
        Me.PictureBox0301.Name = "PictureBox0301"
        Me.PictureBox0301.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0301.TabIndex = 9
        Me.PictureBox0301.TabStop = False
        '
        'PictureBox0401
        '
        Me.PictureBox0401.Location = New System.Drawing.Point(193, 80)
        Me.PictureBox0401.Name = "PictureBox0401"
        Me.PictureBox0401.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0401.TabIndex = 10
        Me.PictureBox0401.TabStop = False
        '
        'PictureBox0501
        '
        Me.PictureBox0501.Location = New System.Drawing.Point(233, 80)
        Me.PictureBox0501.Name = "PictureBox0501"
        Me.PictureBox0501.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0501.TabIndex = 11
        Me.PictureBox0501.TabStop = False
        '
        'PictureBox0601
        '
        Me.PictureBox0601.Location = New System.Drawing.Point(263, 80)
        Me.PictureBox0601.Name = "PictureBox0601"
        Me.PictureBox0601.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0601.TabIndex = 12
        Me.PictureBox0601.TabStop = False
        '
        'PictureBox0701
        '
        Me.PictureBox0701.Location = New System.Drawing.Point(293, 80)
        Me.PictureBox0701.Name = "PictureBox0701"
        Me.PictureBox0701.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0701.TabIndex = 13
        Me.PictureBox0701.TabStop = False
        '
        'PictureBox0801
        '
        Me.PictureBox0801.Location = New System.Drawing.Point(323, 80)
        Me.PictureBox0801.Name = "PictureBox0801"
        Me.PictureBox0801.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0801.TabIndex = 14
        Me.PictureBox0801.TabStop = False
        '
        'PictureBox0901
        '
        Me.PictureBox0901.Location = New System.Drawing.Point(363, 80)
        Me.PictureBox0901.Name = "PictureBox0901"
        Me.PictureBox0901.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0901.TabIndex = 15
        Me.PictureBox0901.TabStop = False
        '
        'PictureBox1001
        '
        Me.PictureBox1001.Location = New System.Drawing.Point(393, 80)
        Me.PictureBox1001.Name = "PictureBox1001"
        Me.PictureBox1001.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1001.TabIndex = 16
        Me.PictureBox1001.TabStop = False
        '
        'PictureBox1101
        '
        Me.PictureBox1101.Location = New System.Drawing.Point(423, 80)
        Me.PictureBox1101.Name = "PictureBox1101"
        Me.PictureBox1101.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1101.TabIndex = 17
        Me.PictureBox1101.TabStop = False
        '
        'PictureBox1201
        '
        Me.PictureBox1201.Location = New System.Drawing.Point(453, 80)
        Me.PictureBox1201.Name = "PictureBox1201"
        Me.PictureBox1201.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1201.TabIndex = 18
        Me.PictureBox1201.TabStop = False
        '
        'PictureBox1301
        '
        Me.PictureBox1301.Location = New System.Drawing.Point(493, 80)
        Me.PictureBox1301.Name = "PictureBox1301"
        Me.PictureBox1301.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1301.TabIndex = 19
        Me.PictureBox1301.TabStop = False
        '
        'PictureBox1401
        '
        Me.PictureBox1401.Location = New System.Drawing.Point(523, 80)
        Me.PictureBox1401.Name = "PictureBox1401"
        Me.PictureBox1401.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1401.TabIndex = 20
        Me.PictureBox1401.TabStop = False
        '
        'PictureBox1501
        '
        Me.PictureBox1501.Location = New System.Drawing.Point(553, 80)
        Me.PictureBox1501.Name = "PictureBox1501"
        Me.PictureBox1501.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1501.TabIndex = 21
        Me.PictureBox1501.TabStop = False
        '
        'PictureBox1601
        '
        Me.PictureBox1601.Location = New System.Drawing.Point(583, 80)
        Me.PictureBox1601.Name = "PictureBox1601"
        Me.PictureBox1601.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1601.TabIndex = 22
        Me.PictureBox1601.TabStop = False
        '
        'PictureBox0102
        '
        Me.PictureBox0102.Location = New System.Drawing.Point(103, 110)
        Me.PictureBox0102.Name = "PictureBox0102"
        Me.PictureBox0102.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0102.TabIndex = 38
        Me.PictureBox0102.TabStop = False
        '
        'PictureBox0202
        '
        Me.PictureBox0202.Location = New System.Drawing.Point(133, 110)
        Me.PictureBox0202.Name = "PictureBox0202"
        Me.PictureBox0202.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0202.TabIndex = 37
        Me.PictureBox0202.TabStop = False
        '
        'PictureBox0302
        '
        Me.PictureBox0302.Location = New System.Drawing.Point(163, 110)
        Me.PictureBox0302.Name = "PictureBox0302"
        Me.PictureBox0302.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0302.TabIndex = 36
        Me.PictureBox0302.TabStop = False
        '
        'PictureBox0402
        '
        Me.PictureBox0402.Location = New System.Drawing.Point(193, 110)
        Me.PictureBox0402.Name = "PictureBox0402"
        Me.PictureBox0402.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0402.TabIndex = 35
        Me.PictureBox0402.TabStop = False
        '
        'PictureBox0502
        '
        Me.PictureBox0502.Location = New System.Drawing.Point(233, 110)
        Me.PictureBox0502.Name = "PictureBox0502"
        Me.PictureBox0502.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0502.TabIndex = 34
        Me.PictureBox0502.TabStop = False
        '
        'PictureBox0602
        '
        Me.PictureBox0602.Location = New System.Drawing.Point(263, 110)
        Me.PictureBox0602.Name = "PictureBox0602"
        Me.PictureBox0602.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0602.TabIndex = 33
        Me.PictureBox0602.TabStop = False
        '
        'PictureBox0702
        '
        Me.PictureBox0702.Location = New System.Drawing.Point(293, 110)
        Me.PictureBox0702.Name = "PictureBox0702"
        Me.PictureBox0702.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0702.TabIndex = 32
        Me.PictureBox0702.TabStop = False
        '
        'PictureBox0802
        '
        Me.PictureBox0802.Location = New System.Drawing.Point(323, 110)
        Me.PictureBox0802.Name = "PictureBox0802"
        Me.PictureBox0802.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0802.TabIndex = 31
        Me.PictureBox0802.TabStop = False
        '
        'PictureBox0902
        '
        Me.PictureBox0902.Location = New System.Drawing.Point(363, 110)
        Me.PictureBox0902.Name = "PictureBox0902"
        Me.PictureBox0902.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0902.TabIndex = 30
        Me.PictureBox0902.TabStop = False
        '
        'PictureBox1002
        '
        Me.PictureBox1002.Location = New System.Drawing.Point(393, 110)
        Me.PictureBox1002.Name = "PictureBox1002"
        Me.PictureBox1002.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1002.TabIndex = 29
        Me.PictureBox1002.TabStop = False
        '
        'PictureBox1102
        '
        Me.PictureBox1102.Location = New System.Drawing.Point(423, 110)
        Me.PictureBox1102.Name = "PictureBox1102"
        Me.PictureBox1102.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1102.TabIndex = 28
        Me.PictureBox1102.TabStop = False
        '
        'PictureBox1202
        '
        Me.PictureBox1202.Location = New System.Drawing.Point(453, 110)
        Me.PictureBox1202.Name = "PictureBox1202"
        Me.PictureBox1202.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1202.TabIndex = 27
        Me.PictureBox1202.TabStop = False
        '
        'PictureBox1302
        '
        Me.PictureBox1302.Location = New System.Drawing.Point(493, 110)
        Me.PictureBox1302.Name = "PictureBox1302"
        Me.PictureBox1302.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1302.TabIndex = 26
        Me.PictureBox1302.TabStop = False
        '
        'PictureBox1402
        '
        Me.PictureBox1402.Location = New System.Drawing.Point(523, 110)
        Me.PictureBox1402.Name = "PictureBox1402"
        Me.PictureBox1402.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1402.TabIndex = 25
        Me.PictureBox1402.TabStop = False
        '
        'PictureBox1502
        '
        Me.PictureBox1502.Location = New System.Drawing.Point(553, 110)
        Me.PictureBox1502.Name = "PictureBox1502"
        Me.PictureBox1502.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1502.TabIndex = 24
        Me.PictureBox1502.TabStop = False
        '
        'PictureBox1602
        '
        Me.PictureBox1602.Location = New System.Drawing.Point(583, 110)
        Me.PictureBox1602.Name = "PictureBox1602"
        Me.PictureBox1602.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1602.TabIndex = 23
        Me.PictureBox1602.TabStop = False
        '
        'PictureBox0105
        '
        Me.PictureBox0105.Location = New System.Drawing.Point(103, 210)
        Me.PictureBox0105.Name = "PictureBox0105"
        Me.PictureBox0105.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0105.TabIndex = 86
        Me.PictureBox0105.TabStop = False
        '
        'PictureBox0205
        '
        Me.PictureBox0205.Location = New System.Drawing.Point(133, 210)
        Me.PictureBox0205.Name = "PictureBox0205"
        Me.PictureBox0205.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0205.TabIndex = 85
        Me.PictureBox0205.TabStop = False
        '
        'PictureBox0305
        '
        Me.PictureBox0305.Location = New System.Drawing.Point(163, 210)
        Me.PictureBox0305.Name = "PictureBox0305"
        Me.PictureBox0305.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0305.TabIndex = 84
        Me.PictureBox0305.TabStop = False
        '
        'PictureBox0405
        '
        Me.PictureBox0405.Location = New System.Drawing.Point(193, 210)
        Me.PictureBox0405.Name = "PictureBox0405"
        Me.PictureBox0405.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0405.TabIndex = 83
        Me.PictureBox0405.TabStop = False
        '
        'PictureBox0505
        '
        Me.PictureBox0505.Location = New System.Drawing.Point(233, 210)
        Me.PictureBox0505.Name = "PictureBox0505"
        Me.PictureBox0505.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0505.TabIndex = 82
        Me.PictureBox0505.TabStop = False
        '
        'PictureBox0605
        '
        Me.PictureBox0605.Location = New System.Drawing.Point(263, 210)
        Me.PictureBox0605.Name = "PictureBox0605"
        Me.PictureBox0605.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0605.TabIndex = 81
        Me.PictureBox0605.TabStop = False
        '
        'PictureBox0705
        '
        Me.PictureBox0705.Location = New System.Drawing.Point(293, 210)
        Me.PictureBox0705.Name = "PictureBox0705"
        Me.PictureBox0705.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0705.TabIndex = 80
        Me.PictureBox0705.TabStop = False
        '
        'PictureBox0805
        '
        Me.PictureBox0805.Location = New System.Drawing.Point(323, 210)
        Me.PictureBox0805.Name = "PictureBox0805"
        Me.PictureBox0805.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0805.TabIndex = 79
        Me.PictureBox0805.TabStop = False
        '
        'PictureBox0905
        '
        Me.PictureBox0905.Location = New System.Drawing.Point(363, 210)
        Me.PictureBox0905.Name = "PictureBox0905"
        Me.PictureBox0905.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0905.TabIndex = 78
        Me.PictureBox0905.TabStop = False
        '
        'PictureBox1005
        '
        Me.PictureBox1005.Location = New System.Drawing.Point(393, 210)
        Me.PictureBox1005.Name = "PictureBox1005"
        Me.PictureBox1005.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1005.TabIndex = 77
        Me.PictureBox1005.TabStop = False
        '
        'PictureBox1105
        '
        Me.PictureBox1105.Location = New System.Drawing.Point(423, 210)
        Me.PictureBox1105.Name = "PictureBox1105"
        Me.PictureBox1105.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1105.TabIndex = 76
        Me.PictureBox1105.TabStop = False
        '
        'PictureBox1205
        '
        Me.PictureBox1205.Location = New System.Drawing.Point(453, 210)
        Me.PictureBox1205.Name = "PictureBox1205"
        Me.PictureBox1205.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1205.TabIndex = 75
        Me.PictureBox1205.TabStop = False
        '
        'PictureBox1305
        '
        Me.PictureBox1305.Location = New System.Drawing.Point(493, 210)
        Me.PictureBox1305.Name = "PictureBox1305"
        Me.PictureBox1305.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1305.TabIndex = 74
        Me.PictureBox1305.TabStop = False
        '
        'PictureBox1405
        '
        Me.PictureBox1405.Location = New System.Drawing.Point(523, 210)
        Me.PictureBox1405.Name = "PictureBox1405"
        Me.PictureBox1405.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1405.TabIndex = 73
        Me.PictureBox1405.TabStop = False
        '
        'PictureBox1505
        '
        Me.PictureBox1505.Location = New System.Drawing.Point(553, 210)
        Me.PictureBox1505.Name = "PictureBox1505"
        Me.PictureBox1505.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1505.TabIndex = 72
        Me.PictureBox1505.TabStop = False
        '
        'PictureBox1605
        '
        Me.PictureBox1605.Location = New System.Drawing.Point(583, 210)
        Me.PictureBox1605.Name = "PictureBox1605"
        Me.PictureBox1605.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1605.TabIndex = 71
        Me.PictureBox1605.TabStop = False
        '
        'PictureBox0106
        '
        Me.PictureBox0106.Location = New System.Drawing.Point(103, 240)
        Me.PictureBox0106.Name = "PictureBox0106"
        Me.PictureBox0106.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0106.TabIndex = 102
        Me.PictureBox0106.TabStop = False
        '
        'PictureBox0206
        '
        Me.PictureBox0206.Location = New System.Drawing.Point(133, 240)
        Me.PictureBox0206.Name = "PictureBox0206"
        Me.PictureBox0206.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0206.TabIndex = 101
        Me.PictureBox0206.TabStop = False
        InitializeComponentGrid()
        InitializeComponentButtons()
        InitializeComponentForm()
        InitializeComponentEnd()

    End Sub
End Class
