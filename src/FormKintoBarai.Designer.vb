Partial Public Class FormKintoBarai
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormKintoBarai))
        Me.MainMenu = New System.Windows.Forms.MainMenu
        Me.MIFile = New System.Windows.Forms.MenuItem
        Me.MIKinKouYom = New System.Windows.Forms.MenuItem
        Me.MIKinKouHoz = New System.Windows.Forms.MenuItem
        Me.MI1 = New System.Windows.Forms.MenuItem
        Me.MIKinTuiHoz = New System.Windows.Forms.MenuItem
        Me.MI2 = New System.Windows.Forms.MenuItem
        Me.MIKouYom = New System.Windows.Forms.MenuItem
        Me.MIKouHoz = New System.Windows.Forms.MenuItem
        Me.MI3 = New System.Windows.Forms.MenuItem
        Me.MIEnd = New System.Windows.Forms.MenuItem
        Me.MIIdo = New System.Windows.Forms.MenuItem
        Me.MIKinto = New System.Windows.Forms.MenuItem
        Me.MI11 = New System.Windows.Forms.MenuItem
        Me.MIDen = New System.Windows.Forms.MenuItem
        Me.MIDenDat = New System.Windows.Forms.MenuItem
        Me.MIDenCo2 = New System.Windows.Forms.MenuItem
        Me.MI12 = New System.Windows.Forms.MenuItem
        Me.MIGas = New System.Windows.Forms.MenuItem
        Me.MI13 = New System.Windows.Forms.MenuItem
        Me.MISui = New System.Windows.Forms.MenuItem
        Me.MISui2 = New System.Windows.Forms.MenuItem
        Me.MI14 = New System.Windows.Forms.MenuItem
        Me.MIKouKir = New System.Windows.Forms.MenuItem
        Me.MI15 = New System.Windows.Forms.MenuItem
        Me.MIPen = New System.Windows.Forms.MenuItem
        Me.MIList = New System.Windows.Forms.MenuItem
        Me.MISet = New System.Windows.Forms.MenuItem
        Me.MIHelp = New System.Windows.Forms.MenuItem
        Me.MISou = New System.Windows.Forms.MenuItem
        Me.MI51 = New System.Windows.Forms.MenuItem
        Me.MITyo = New System.Windows.Forms.MenuItem
        Me.MI52 = New System.Windows.Forms.MenuItem
        Me.MIVer = New System.Windows.Forms.MenuItem
        Me.LKin11 = New System.Windows.Forms.Label
        Me.LKin12 = New System.Windows.Forms.Label
        Me.LKin14 = New System.Windows.Forms.Label
        Me.RBKin1 = New System.Windows.Forms.RadioButton
        Me.RBKin2 = New System.Windows.Forms.RadioButton
        Me.LKin13 = New System.Windows.Forms.Label
        Me.LKin15 = New System.Windows.Forms.Label
        Me.TBKin11 = New System.Windows.Forms.TextBox
        Me.TBKin12 = New System.Windows.Forms.TextBox
        Me.TBKin13 = New System.Windows.Forms.TextBox
        Me.LKin1 = New System.Windows.Forms.Label
        Me.LKin2 = New System.Windows.Forms.Label
        Me.BKin1 = New System.Windows.Forms.Button
        Me.TextBoxTyo = New System.Windows.Forms.TextBox
        Me.TabControlKinKou = New System.Windows.Forms.TabControl
        Me.TPKinto = New System.Windows.Forms.TabPage
        Me.PKin2 = New System.Windows.Forms.Panel
        Me.LKin32 = New System.Windows.Forms.Label
        Me.TBKin32 = New System.Windows.Forms.TextBox
        Me.LKin31 = New System.Windows.Forms.Label
        Me.TBKin31 = New System.Windows.Forms.TextBox
        Me.PKin1 = New System.Windows.Forms.Panel
        Me.LKin21 = New System.Windows.Forms.Label
        Me.TBKin21 = New System.Windows.Forms.TextBox
        Me.LKin22 = New System.Windows.Forms.Label
        Me.LKin24 = New System.Windows.Forms.Label
        Me.TBKin23 = New System.Windows.Forms.TextBox
        Me.LKin23 = New System.Windows.Forms.Label
        Me.TBKin22 = New System.Windows.Forms.TextBox
        Me.TPDen = New System.Windows.Forms.TabPage
        Me.PDen1 = New System.Windows.Forms.Panel
        Me.LDen21 = New System.Windows.Forms.Label
        Me.TBDen21 = New System.Windows.Forms.TextBox
        Me.RBDen22 = New System.Windows.Forms.RadioButton
        Me.RBDen21 = New System.Windows.Forms.RadioButton
        Me.LDen28 = New System.Windows.Forms.Label
        Me.TBDen32 = New System.Windows.Forms.TextBox
        Me.LDen25 = New System.Windows.Forms.Label
        Me.LDen23 = New System.Windows.Forms.Label
        Me.LDen22 = New System.Windows.Forms.Label
        Me.LDen27 = New System.Windows.Forms.Label
        Me.LDen24 = New System.Windows.Forms.Label
        Me.LDen26 = New System.Windows.Forms.Label
        Me.TBDen22 = New System.Windows.Forms.TextBox
        Me.TBDen30 = New System.Windows.Forms.TextBox
        Me.TBDen25 = New System.Windows.Forms.TextBox
        Me.TBDen28 = New System.Windows.Forms.TextBox
        Me.TBDen27 = New System.Windows.Forms.TextBox
        Me.TBDen24 = New System.Windows.Forms.TextBox
        Me.TBDen26 = New System.Windows.Forms.TextBox
        Me.TBDen29 = New System.Windows.Forms.TextBox
        Me.TBDen23 = New System.Windows.Forms.TextBox
        Me.TBDen31 = New System.Windows.Forms.TextBox
        Me.LBDen1 = New System.Windows.Forms.ListBox
        Me.LDen16 = New System.Windows.Forms.Label
        Me.TBDen14 = New System.Windows.Forms.TextBox
        Me.LDen15 = New System.Windows.Forms.Label
        Me.TBDen13 = New System.Windows.Forms.TextBox
        Me.LDen11 = New System.Windows.Forms.Label
        Me.BDen1 = New System.Windows.Forms.Button
        Me.LDen12 = New System.Windows.Forms.Label
        Me.TBDen11 = New System.Windows.Forms.TextBox
        Me.LDen13 = New System.Windows.Forms.Label
        Me.TBDen12 = New System.Windows.Forms.TextBox
        Me.LDen14 = New System.Windows.Forms.Label
        Me.LDen2 = New System.Windows.Forms.Label
        Me.LDen1 = New System.Windows.Forms.Label
        Me.TPDenDat = New System.Windows.Forms.TabPage
        Me.BDenDat1 = New System.Windows.Forms.Button
        Me.TBDenDat2 = New System.Windows.Forms.TextBox
        Me.TBDenDat1 = New System.Windows.Forms.TextBox
        Me.TBDenDat30 = New System.Windows.Forms.TextBox
        Me.TBDenDat29 = New System.Windows.Forms.TextBox
        Me.TBDenDat28 = New System.Windows.Forms.TextBox
        Me.TBDenDat27 = New System.Windows.Forms.TextBox
        Me.TBDenDat26 = New System.Windows.Forms.TextBox
        Me.TBDenDat25 = New System.Windows.Forms.TextBox
        Me.TBDenDat24 = New System.Windows.Forms.TextBox
        Me.TBDenDat23 = New System.Windows.Forms.TextBox
        Me.TBDenDat22 = New System.Windows.Forms.TextBox
        Me.TBDenDat21 = New System.Windows.Forms.TextBox
        Me.TBDenDat20 = New System.Windows.Forms.TextBox
        Me.RBDenDat20 = New System.Windows.Forms.RadioButton
        Me.TBDenDat19 = New System.Windows.Forms.TextBox
        Me.RBDenDat19 = New System.Windows.Forms.RadioButton
        Me.TBDenDat18 = New System.Windows.Forms.TextBox
        Me.RBDenDat18 = New System.Windows.Forms.RadioButton
        Me.TBDenDat17 = New System.Windows.Forms.TextBox
        Me.RBDenDat17 = New System.Windows.Forms.RadioButton
        Me.TBDenDat16 = New System.Windows.Forms.TextBox
        Me.RBDenDat16 = New System.Windows.Forms.RadioButton
        Me.TBDenDat15 = New System.Windows.Forms.TextBox
        Me.RBDenDat15 = New System.Windows.Forms.RadioButton
        Me.TBDenDat14 = New System.Windows.Forms.TextBox
        Me.RBDenDat14 = New System.Windows.Forms.RadioButton
        Me.TBDenDat13 = New System.Windows.Forms.TextBox
        Me.RBDenDat13 = New System.Windows.Forms.RadioButton
        Me.TBDenDat12 = New System.Windows.Forms.TextBox
        Me.RBDenDat12 = New System.Windows.Forms.RadioButton
        Me.TBDenDat11 = New System.Windows.Forms.TextBox
        Me.RBDenDat1 = New System.Windows.Forms.RadioButton
        Me.RBDenDat11 = New System.Windows.Forms.RadioButton
        Me.LDenDat2 = New System.Windows.Forms.Label
        Me.LDenDat1 = New System.Windows.Forms.Label
        Me.TPDenCo2 = New System.Windows.Forms.TabPage
        Me.TBDenCo2_11 = New System.Windows.Forms.TextBox
        Me.TBDenCo2_4 = New System.Windows.Forms.TextBox
        Me.LabelDen15 = New System.Windows.Forms.Label
        Me.LabelDen11 = New System.Windows.Forms.Label
        Me.TBDenCo2_8 = New System.Windows.Forms.TextBox
        Me.LabelDen8 = New System.Windows.Forms.Label
        Me.TBDenCo2_5 = New System.Windows.Forms.TextBox
        Me.TBDenCo2_6 = New System.Windows.Forms.TextBox
        Me.LabelDen6 = New System.Windows.Forms.Label
        Me.LabelDen3 = New System.Windows.Forms.Label
        Me.LabelDen2 = New System.Windows.Forms.Label
        Me.LabelDen5 = New System.Windows.Forms.Label
        Me.LabelDen4 = New System.Windows.Forms.Label
        Me.LabelDen1 = New System.Windows.Forms.Label
        Me.LabelDen7 = New System.Windows.Forms.Label
        Me.TBDenCo2_1 = New System.Windows.Forms.TextBox
        Me.LabelDen13 = New System.Windows.Forms.Label
        Me.TBDenCo2_7 = New System.Windows.Forms.TextBox
        Me.LabelDen12 = New System.Windows.Forms.Label
        Me.TBDenCo2_3 = New System.Windows.Forms.TextBox
        Me.TBDenCo2_2 = New System.Windows.Forms.TextBox
        Me.LabelDen10 = New System.Windows.Forms.Label
        Me.LabelDen9 = New System.Windows.Forms.Label
        Me.ButtonDen1 = New System.Windows.Forms.Button
        Me.LabelDen14 = New System.Windows.Forms.Label
        Me.TPGas = New System.Windows.Forms.TabPage
        Me.LGas16 = New System.Windows.Forms.Label
        Me.TBGas14 = New System.Windows.Forms.TextBox
        Me.LGas15 = New System.Windows.Forms.Label
        Me.PGas1 = New System.Windows.Forms.Panel
        Me.TBGas21 = New System.Windows.Forms.TextBox
        Me.LGas27 = New System.Windows.Forms.Label
        Me.TBGas30 = New System.Windows.Forms.TextBox
        Me.LGas21 = New System.Windows.Forms.Label
        Me.LGas26 = New System.Windows.Forms.Label
        Me.TBGas29 = New System.Windows.Forms.TextBox
        Me.TBGas31 = New System.Windows.Forms.TextBox
        Me.TBGas32 = New System.Windows.Forms.TextBox
        Me.LGas25 = New System.Windows.Forms.Label
        Me.LGas23 = New System.Windows.Forms.Label
        Me.TBGas25 = New System.Windows.Forms.TextBox
        Me.LGas24 = New System.Windows.Forms.Label
        Me.LGas22 = New System.Windows.Forms.Label
        Me.TBGas23 = New System.Windows.Forms.TextBox
        Me.TBGas24 = New System.Windows.Forms.TextBox
        Me.TBGas27 = New System.Windows.Forms.TextBox
        Me.TBGas28 = New System.Windows.Forms.TextBox
        Me.TBGas26 = New System.Windows.Forms.TextBox
        Me.TBGas22 = New System.Windows.Forms.TextBox
        Me.TBGas13 = New System.Windows.Forms.TextBox
        Me.LGas11 = New System.Windows.Forms.Label
        Me.BGas1 = New System.Windows.Forms.Button
        Me.LGas12 = New System.Windows.Forms.Label
        Me.TBGas11 = New System.Windows.Forms.TextBox
        Me.LGas13 = New System.Windows.Forms.Label
        Me.TBGas12 = New System.Windows.Forms.TextBox
        Me.LGas14 = New System.Windows.Forms.Label
        Me.LGas2 = New System.Windows.Forms.Label
        Me.LGas1 = New System.Windows.Forms.Label
        Me.LBGas1 = New System.Windows.Forms.ListBox
        Me.TPSui = New System.Windows.Forms.TabPage
        Me.PSui2 = New System.Windows.Forms.Panel
        Me.LSui31 = New System.Windows.Forms.Label
        Me.LSui32 = New System.Windows.Forms.Label
        Me.TBSui31 = New System.Windows.Forms.TextBox
        Me.LSui34 = New System.Windows.Forms.Label
        Me.LSui33 = New System.Windows.Forms.Label
        Me.TBSui32 = New System.Windows.Forms.TextBox
        Me.TBSui35 = New System.Windows.Forms.TextBox
        Me.TBSui34 = New System.Windows.Forms.TextBox
        Me.TBSui33 = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.LBSui1 = New System.Windows.Forms.ListBox
        Me.PSui1 = New System.Windows.Forms.Panel
        Me.LSui21 = New System.Windows.Forms.Label
        Me.LSui22 = New System.Windows.Forms.Label
        Me.TBSui21 = New System.Windows.Forms.TextBox
        Me.LSui24 = New System.Windows.Forms.Label
        Me.LSui23 = New System.Windows.Forms.Label
        Me.TBSui22 = New System.Windows.Forms.TextBox
        Me.TBSui25 = New System.Windows.Forms.TextBox
        Me.TBSui24 = New System.Windows.Forms.TextBox
        Me.TBSui23 = New System.Windows.Forms.TextBox
        Me.LSui16 = New System.Windows.Forms.Label
        Me.TBSui14 = New System.Windows.Forms.TextBox
        Me.LSui15 = New System.Windows.Forms.Label
        Me.TBSui13 = New System.Windows.Forms.TextBox
        Me.LSui11 = New System.Windows.Forms.Label
        Me.BSui1 = New System.Windows.Forms.Button
        Me.LSui12 = New System.Windows.Forms.Label
        Me.TBSui11 = New System.Windows.Forms.TextBox
        Me.LSui13 = New System.Windows.Forms.Label
        Me.TBSui12 = New System.Windows.Forms.TextBox
        Me.LSui14 = New System.Windows.Forms.Label
        Me.LSui2 = New System.Windows.Forms.Label
        Me.LSui1 = New System.Windows.Forms.Label
        Me.TPSui2 = New System.Windows.Forms.TabPage
        Me.PSui2_3 = New System.Windows.Forms.Panel
        Me.TBSui2_53 = New System.Windows.Forms.TextBox
        Me.LSui2_52 = New System.Windows.Forms.Label
        Me.LSui2_51 = New System.Windows.Forms.Label
        Me.TBSui2_52 = New System.Windows.Forms.TextBox
        Me.RBSui2_51 = New System.Windows.Forms.RadioButton
        Me.RBSui2_52 = New System.Windows.Forms.RadioButton
        Me.TBSui2_51 = New System.Windows.Forms.TextBox
        Me.LSui2_1 = New System.Windows.Forms.Label
        Me.PSui2_1 = New System.Windows.Forms.Panel
        Me.LSui2_18 = New System.Windows.Forms.Label
        Me.TBSui2_21 = New System.Windows.Forms.TextBox
        Me.LSui2_17 = New System.Windows.Forms.Label
        Me.TBSui2_22 = New System.Windows.Forms.TextBox
        Me.TBSui2_20 = New System.Windows.Forms.TextBox
        Me.LSui2_16 = New System.Windows.Forms.Label
        Me.TBSui2_18 = New System.Windows.Forms.TextBox
        Me.LSui2_15 = New System.Windows.Forms.Label
        Me.TBSui2_19 = New System.Windows.Forms.TextBox
        Me.TBSui2_17 = New System.Windows.Forms.TextBox
        Me.LSui2_14 = New System.Windows.Forms.Label
        Me.TBSui2_15 = New System.Windows.Forms.TextBox
        Me.LSui2_12 = New System.Windows.Forms.Label
        Me.LSui2_11 = New System.Windows.Forms.Label
        Me.LSui2_13 = New System.Windows.Forms.Label
        Me.TBSui2_16 = New System.Windows.Forms.TextBox
        Me.TBSui2_13 = New System.Windows.Forms.TextBox
        Me.TBSui2_12 = New System.Windows.Forms.TextBox
        Me.TBSui2_14 = New System.Windows.Forms.TextBox
        Me.TBSui2_11 = New System.Windows.Forms.TextBox
        Me.PSui2_2 = New System.Windows.Forms.Panel
        Me.LSui2_38 = New System.Windows.Forms.Label
        Me.TBSui2_41 = New System.Windows.Forms.TextBox
        Me.LSui2_37 = New System.Windows.Forms.Label
        Me.TBSui2_42 = New System.Windows.Forms.TextBox
        Me.TBSui2_40 = New System.Windows.Forms.TextBox
        Me.LSui2_36 = New System.Windows.Forms.Label
        Me.TBSui2_38 = New System.Windows.Forms.TextBox
        Me.LSui2_35 = New System.Windows.Forms.Label
        Me.TBSui2_39 = New System.Windows.Forms.TextBox
        Me.TBSui2_37 = New System.Windows.Forms.TextBox
        Me.LSui2_34 = New System.Windows.Forms.Label
        Me.TBSui2_35 = New System.Windows.Forms.TextBox
        Me.LSui2_32 = New System.Windows.Forms.Label
        Me.LSui2_31 = New System.Windows.Forms.Label
        Me.LSui2_33 = New System.Windows.Forms.Label
        Me.TBSui2_36 = New System.Windows.Forms.TextBox
        Me.TBSui2_33 = New System.Windows.Forms.TextBox
        Me.TBSui2_32 = New System.Windows.Forms.TextBox
        Me.TBSui2_34 = New System.Windows.Forms.TextBox
        Me.TBSui2_31 = New System.Windows.Forms.TextBox
        Me.TPKouKir = New System.Windows.Forms.TabPage
        Me.LKouKir1 = New System.Windows.Forms.Label
        Me.BKouKir1 = New System.Windows.Forms.Button
        Me.TBKouKir1 = New System.Windows.Forms.TextBox
        Me.LKouKir2 = New System.Windows.Forms.Label
        Me.DGKouKir = New System.Windows.Forms.DataGrid
        Me.TPPen = New System.Windows.Forms.TabPage
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.pDrawWindow = New System.Windows.Forms.Panel
        Me.pGreen = New System.Windows.Forms.Panel
        Me.pBlue = New System.Windows.Forms.Panel
        Me.pBrown = New System.Windows.Forms.Panel
        Me.pPurple = New System.Windows.Forms.Panel
        Me.pYellow = New System.Windows.Forms.Panel
        Me.pRed = New System.Windows.Forms.Panel
        Me.bClear = New System.Windows.Forms.Button
        Me.pBlack = New System.Windows.Forms.Panel
        Me.TPSet = New System.Windows.Forms.TabPage
        Me.LabelSyoki5 = New System.Windows.Forms.Label
        Me.PanelSyoki3 = New System.Windows.Forms.Panel
        Me.RadioButtonSyoki34 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki37 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki39 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki38 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki36 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki35 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki31 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki33 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki32 = New System.Windows.Forms.RadioButton
        Me.PanelSyoki2 = New System.Windows.Forms.Panel
        Me.RadioButtonSyoki11 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki13 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki12 = New System.Windows.Forms.RadioButton
        Me.LabelSyoki4 = New System.Windows.Forms.Label
        Me.LabelSyoki3 = New System.Windows.Forms.Label
        Me.PanelSyoki1 = New System.Windows.Forms.Panel
        Me.RadioButtonSyoki4 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki3 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki2 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki1 = New System.Windows.Forms.RadioButton
        Me.LabelSyoki2 = New System.Windows.Forms.Label
        Me.LabelSyoki1 = New System.Windows.Forms.Label
        Me.TPSou = New System.Windows.Forms.TabPage
        Me.TextBoxSou = New System.Windows.Forms.TextBox
        Me.TPTyo = New System.Windows.Forms.TabPage
        Me.DGTS1 = New System.Windows.Forms.DataGridTableStyle
        Me.MainMenu.MenuItems.Add(Me.MIFile)
        Me.MainMenu.MenuItems.Add(Me.MIIdo)
        Me.MainMenu.MenuItems.Add(Me.MIList)
        Me.MainMenu.MenuItems.Add(Me.MISet)
        Me.MainMenu.MenuItems.Add(Me.MIHelp)
        Me.MIFile.MenuItems.Add(Me.MIKinKouYom)
        Me.MIFile.MenuItems.Add(Me.MIKinKouHoz)
        Me.MIFile.MenuItems.Add(Me.MI1)
        Me.MIFile.MenuItems.Add(Me.MIKinTuiHoz)
        Me.MIFile.MenuItems.Add(Me.MI2)
        Me.MIFile.MenuItems.Add(Me.MIKouYom)
        Me.MIFile.MenuItems.Add(Me.MIKouHoz)
        Me.MIFile.MenuItems.Add(Me.MI3)
        Me.MIFile.MenuItems.Add(Me.MIEnd)
        Me.MIFile.Text = "ファイル"
        Me.MIKinKouYom.Text = "均等払い光熱費の読込(KinKou3.xml)"
        Me.MIKinKouHoz.Text = "均等払い光熱費の保存(KinKou3.xml)"
        Me.MI1.Text = "-"
        Me.MIKinTuiHoz.Text = "均等払いの追加保存(KinKou3Kin.csv)"
        Me.MI2.Text = "-"
        Me.MIKouYom.Text = "光熱費記録の読込(KinKou3Kou.csv)"
        Me.MIKouHoz.Text = "光熱費記録の保存(KinKou3Kou.csv)"
        Me.MI3.Text = "-"
        Me.MIEnd.Text = "終了"
        Me.MIIdo.MenuItems.Add(Me.MIKinto)
        Me.MIIdo.MenuItems.Add(Me.MI11)
        Me.MIIdo.MenuItems.Add(Me.MIDen)
        Me.MIIdo.MenuItems.Add(Me.MIDenDat)
        Me.MIIdo.MenuItems.Add(Me.MIDenCo2)
        Me.MIIdo.MenuItems.Add(Me.MI12)
        Me.MIIdo.MenuItems.Add(Me.MIGas)
        Me.MIIdo.MenuItems.Add(Me.MI13)
        Me.MIIdo.MenuItems.Add(Me.MISui)
        Me.MIIdo.MenuItems.Add(Me.MISui2)
        Me.MIIdo.MenuItems.Add(Me.MI14)
        Me.MIIdo.MenuItems.Add(Me.MIKouKir)
        Me.MIIdo.MenuItems.Add(Me.MI15)
        Me.MIIdo.MenuItems.Add(Me.MIPen)
        Me.MIIdo.Text = "移動"
        Me.MIKinto.Text = "均等払いローン"
        Me.MI11.Text = "-"
        Me.MIDen.Text = "電気料金"
        Me.MIDenDat.Text = "電気データ"
        Me.MIDenCo2.Text = "電気料・Co2"
        Me.MI12.Text = "-"
        Me.MIGas.Text = "ガス料金"
        Me.MI13.Text = "-"
        Me.MISui.Text = "水道料金"
        Me.MISui2.Text = "水道料金②"
        Me.MI14.Text = "-"
        Me.MIKouKir.Text = "光熱費記録"
        Me.MI15.Text = "-"
        Me.MIPen.Text = "ペンメモ"
        Me.MIList.Text = "リスト"
        Me.MISet.Text = "設定"
        Me.MIHelp.MenuItems.Add(Me.MISou)
        Me.MIHelp.MenuItems.Add(Me.MI51)
        Me.MIHelp.MenuItems.Add(Me.MITyo)
        Me.MIHelp.MenuItems.Add(Me.MI52)
        Me.MIHelp.MenuItems.Add(Me.MIVer)
        Me.MIHelp.Text = "ヘルプ"
        Me.MISou.Text = "操作と注意事項"
        Me.MI51.Text = "-"
        Me.MITyo.Text = "著作権"
        Me.MI52.Text = "-"
        Me.MIVer.Text = "バージョン情報"
        Me.LKin11.Location = New System.Drawing.Point(16, 26)
        Me.LKin11.Size = New System.Drawing.Size(66, 14)
        Me.LKin11.Text = "借入金額→"
        Me.LKin12.Location = New System.Drawing.Point(40, 48)
        Me.LKin12.Size = New System.Drawing.Size(42, 14)
        Me.LKin12.Text = "年率→"
        Me.LKin14.Location = New System.Drawing.Point(16, 70)
        Me.LKin14.Size = New System.Drawing.Size(66, 14)
        Me.LKin14.Text = "返済回数→"
        Me.RBKin1.Location = New System.Drawing.Point(40, 88)
        Me.RBKin1.Size = New System.Drawing.Size(56, 16)
        Me.RBKin1.Text = "月初め"
        Me.RBKin2.Checked = True
        Me.RBKin2.Location = New System.Drawing.Point(104, 88)
        Me.RBKin2.Size = New System.Drawing.Size(52, 16)
        Me.RBKin2.Text = "月末"
        Me.LKin13.Location = New System.Drawing.Point(130, 48)
        Me.LKin13.Size = New System.Drawing.Size(30, 14)
        Me.LKin13.Text = "（％）"
        Me.LKin15.Location = New System.Drawing.Point(130, 70)
        Me.LKin15.Size = New System.Drawing.Size(30, 14)
        Me.LKin15.Text = "（月）"
        Me.TBKin11.Location = New System.Drawing.Point(84, 22)
        Me.TBKin11.MaxLength = 10
        Me.TBKin11.Size = New System.Drawing.Size(72, 19)
        Me.TBKin11.Text = ""
        Me.TBKin12.Location = New System.Drawing.Point(84, 44)
        Me.TBKin12.MaxLength = 4
        Me.TBKin12.Size = New System.Drawing.Size(44, 19)
        Me.TBKin12.Text = ""
        Me.TBKin13.Location = New System.Drawing.Point(84, 66)
        Me.TBKin13.MaxLength = 3
        Me.TBKin13.Size = New System.Drawing.Size(44, 19)
        Me.TBKin13.Text = ""
        Me.LKin1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LKin1.ForeColor = System.Drawing.Color.Blue
        Me.LKin1.Location = New System.Drawing.Point(4, 4)
        Me.LKin1.Size = New System.Drawing.Size(234, 12)
        Me.LKin1.Text = "借入金額・年率・返済回数・ボーナス月を入力"
        Me.LKin2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LKin2.ForeColor = System.Drawing.Color.Red
        Me.LKin2.Location = New System.Drawing.Point(2, 232)
        Me.LKin2.Size = New System.Drawing.Size(236, 12)
        Me.LKin2.Text = "※初めの月は誤差あり。均等金額以外は整数。"
        Me.BKin1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.BKin1.Location = New System.Drawing.Point(168, 20)
        Me.BKin1.Size = New System.Drawing.Size(64, 40)
        Me.BKin1.Text = "計算開始"
        Me.TextBoxTyo.Location = New System.Drawing.Point(2, 2)
        Me.TextBoxTyo.Multiline = True
        Me.TextBoxTyo.ReadOnly = True
        Me.TextBoxTyo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxTyo.Size = New System.Drawing.Size(236, 242)
        Me.TextBoxTyo.Text = "著作権と免責事項" & ChrW(13) & ChrW(10) & "このソフトはフリーソフトです。" & ChrW(13) & ChrW(10) & "①著作権は、作成者の山川（やま" & _
            "かわ）にあります。" & ChrW(13) & ChrW(10) & "②配布は、できるだけ http://freesoft.example/ " & _
            "からのダウンロードでお願いします。" & ChrW(13) & ChrW(10) & "　雑誌・書籍などの場合は、事前に http://freesoft.example/ の" & _
            " お問い合わせ より、その旨メールをくださればコピーでの配布を許可します。（稀" & _
            "にお断りする場合もあります）" & ChrW(13) & ChrW(10) & "③免責事項は、このソフトを利用した結果における損害の" & _
            "如何なる責任も作成者は負いません。" & ChrW(13) & ChrW(10) & "　また、バグ修正やバージョンアップ、サポート義務も負いません。"
        Me.TabControlKinKou.Controls.Add(Me.TPKinto)
        Me.TabControlKinKou.Controls.Add(Me.TPDen)
        Me.TabControlKinKou.Controls.Add(Me.TPDenDat)
        Me.TabControlKinKou.Controls.Add(Me.TPDenCo2)
        Me.TabControlKinKou.Controls.Add(Me.TPGas)
        Me.TabControlKinKou.Controls.Add(Me.TPSui)
        Me.TabControlKinKou.Controls.Add(Me.TPSui2)
        Me.TabControlKinKou.Controls.Add(Me.TPKouKir)
        Me.TabControlKinKou.Controls.Add(Me.TPPen)
        Me.TabControlKinKou.Controls.Add(Me.TPSet)
        Me.TabControlKinKou.Controls.Add(Me.TPSou)
        Me.TabControlKinKou.Controls.Add(Me.TPTyo)
        Me.TabControlKinKou.SelectedIndex = 0
        Me.TabControlKinKou.Size = New System.Drawing.Size(248, 270)
        Me.TPKinto.Controls.Add(Me.PKin2)
        Me.TPKinto.Controls.Add(Me.PKin1)
        Me.TPKinto.Controls.Add(Me.TBKin13)
        Me.TPKinto.Controls.Add(Me.BKin1)
        Me.TPKinto.Controls.Add(Me.LKin14)
        Me.TPKinto.Controls.Add(Me.RBKin2)
        Me.TPKinto.Controls.Add(Me.LKin11)
        Me.TPKinto.Controls.Add(Me.LKin13)
        Me.TPKinto.Controls.Add(Me.LKin1)
        Me.TPKinto.Controls.Add(Me.LKin15)
        Me.TPKinto.Controls.Add(Me.RBKin1)
        Me.TPKinto.Controls.Add(Me.LKin12)
        Me.TPKinto.Controls.Add(Me.TBKin11)
        Me.TPKinto.Controls.Add(Me.TBKin12)
        Me.TPKinto.Controls.Add(Me.LKin2)
        Me.TPKinto.Location = New System.Drawing.Point(4, 4)
        Me.TPKinto.Size = New System.Drawing.Size(240, 245)
        Me.TPKinto.Text = "均等払いローン"
        Me.PKin2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PKin2.Controls.Add(Me.LKin32)
        Me.PKin2.Controls.Add(Me.TBKin32)
        Me.PKin2.Controls.Add(Me.LKin31)
        Me.PKin2.Controls.Add(Me.TBKin31)
        Me.PKin2.Location = New System.Drawing.Point(4, 182)
        Me.PKin2.Size = New System.Drawing.Size(230, 46)
        Me.LKin32.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LKin32.Location = New System.Drawing.Point(118, 4)
        Me.LKin32.Size = New System.Drawing.Size(74, 16)
        Me.LKin32.Text = "均等金額"
        Me.TBKin32.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TBKin32.Location = New System.Drawing.Point(126, 22)
        Me.TBKin32.ReadOnly = True
        Me.TBKin32.Size = New System.Drawing.Size(90, 22)
        Me.TBKin32.Text = ""
        Me.LKin31.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LKin31.Location = New System.Drawing.Point(12, 4)
        Me.LKin31.Size = New System.Drawing.Size(70, 16)
        Me.LKin31.Text = "返済総額"
        Me.TBKin31.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TBKin31.Location = New System.Drawing.Point(16, 22)
        Me.TBKin31.ReadOnly = True
        Me.TBKin31.Size = New System.Drawing.Size(90, 22)
        Me.TBKin31.Text = ""
        Me.PKin1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PKin1.Controls.Add(Me.LKin21)
        Me.PKin1.Controls.Add(Me.TBKin21)
        Me.PKin1.Controls.Add(Me.LKin22)
        Me.PKin1.Controls.Add(Me.LKin24)
        Me.PKin1.Controls.Add(Me.TBKin23)
        Me.PKin1.Controls.Add(Me.LKin23)
        Me.PKin1.Controls.Add(Me.TBKin22)
        Me.PKin1.Location = New System.Drawing.Point(4, 108)
        Me.PKin1.Size = New System.Drawing.Size(230, 72)
        Me.LKin21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LKin21.Location = New System.Drawing.Point(10, 6)
        Me.LKin21.Size = New System.Drawing.Size(90, 16)
        Me.LKin21.Text = "ボーナス月→"
        Me.TBKin21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TBKin21.Location = New System.Drawing.Point(102, 2)
        Me.TBKin21.Size = New System.Drawing.Size(90, 22)
        Me.TBKin21.Text = ""
        Me.LKin22.Location = New System.Drawing.Point(196, 10)
        Me.LKin22.Size = New System.Drawing.Size(24, 14)
        Me.LKin24.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LKin24.Location = New System.Drawing.Point(118, 28)
        Me.LKin24.Size = New System.Drawing.Size(62, 16)
        Me.LKin24.Text = "残りの月"
        Me.TBKin23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TBKin23.Location = New System.Drawing.Point(126, 46)
        Me.TBKin23.ReadOnly = True
        Me.TBKin23.Size = New System.Drawing.Size(90, 22)
        Me.TBKin23.Text = ""
        Me.LKin23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LKin23.Location = New System.Drawing.Point(12, 28)
        Me.LKin23.Size = New System.Drawing.Size(62, 16)
        Me.LKin23.Text = "初めの月"
        Me.TBKin22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TBKin22.Location = New System.Drawing.Point(16, 46)
        Me.TBKin22.ReadOnly = True
        Me.TBKin22.Size = New System.Drawing.Size(90, 22)
        Me.TBKin22.Text = ""
        Me.TPDen.Controls.Add(Me.PDen1)
        Me.TPDen.Controls.Add(Me.LBDen1)
        Me.TPDen.Controls.Add(Me.LDen16)
        Me.TPDen.Controls.Add(Me.TBDen14)
        Me.TPDen.Controls.Add(Me.LDen15)
        Me.TPDen.Controls.Add(Me.TBDen13)
        Me.TPDen.Controls.Add(Me.LDen11)
        Me.TPDen.Controls.Add(Me.BDen1)
        Me.TPDen.Controls.Add(Me.LDen12)
        Me.TPDen.Controls.Add(Me.TBDen11)
        Me.TPDen.Controls.Add(Me.LDen13)
        Me.TPDen.Controls.Add(Me.TBDen12)
        Me.TPDen.Controls.Add(Me.LDen14)
        Me.TPDen.Controls.Add(Me.LDen2)
        Me.TPDen.Controls.Add(Me.LDen1)
        Me.TPDen.Location = New System.Drawing.Point(4, 4)
        Me.TPDen.Size = New System.Drawing.Size(240, 245)
        Me.TPDen.Text = "電気料金"
        Me.PDen1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PDen1.Controls.Add(Me.LDen21)
        Me.PDen1.Controls.Add(Me.TBDen21)
        Me.PDen1.Controls.Add(Me.RBDen22)
        Me.PDen1.Controls.Add(Me.RBDen21)
        Me.PDen1.Controls.Add(Me.LDen28)
        Me.PDen1.Controls.Add(Me.TBDen32)
        Me.PDen1.Controls.Add(Me.LDen25)
        Me.PDen1.Controls.Add(Me.LDen23)
        Me.PDen1.Controls.Add(Me.LDen22)
        Me.PDen1.Controls.Add(Me.LDen27)
        Me.PDen1.Controls.Add(Me.LDen24)
        Me.PDen1.Controls.Add(Me.LDen26)
        Me.PDen1.Controls.Add(Me.TBDen22)
        Me.PDen1.Controls.Add(Me.TBDen30)
        Me.PDen1.Controls.Add(Me.TBDen25)
        Me.PDen1.Controls.Add(Me.TBDen28)
        Me.PDen1.Controls.Add(Me.TBDen27)
        Me.PDen1.Controls.Add(Me.TBDen24)
        Me.PDen1.Controls.Add(Me.TBDen26)
        Me.PDen1.Controls.Add(Me.TBDen29)
        Me.PDen1.Controls.Add(Me.TBDen23)
        Me.PDen1.Controls.Add(Me.TBDen31)
        Me.PDen1.Location = New System.Drawing.Point(2, 140)
        Me.PDen1.Size = New System.Drawing.Size(236, 104)
        Me.LDen21.Location = New System.Drawing.Point(128, 4)
        Me.LDen21.Size = New System.Drawing.Size(52, 16)
        Me.LDen21.Text = "kWhまで"
        Me.TBDen21.Location = New System.Drawing.Point(102, 2)
        Me.TBDen21.Size = New System.Drawing.Size(24, 19)
        Me.TBDen21.Text = ""
        Me.RBDen22.Location = New System.Drawing.Point(52, 4)
        Me.RBDen22.Size = New System.Drawing.Size(48, 16)
        Me.RBDen22.Text = "最低"
        Me.RBDen21.Checked = True
        Me.RBDen21.Location = New System.Drawing.Point(2, 4)
        Me.RBDen21.Size = New System.Drawing.Size(48, 16)
        Me.RBDen21.Text = "基本"
        Me.LDen28.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.LDen28.ForeColor = System.Drawing.Color.Red
        Me.LDen28.Location = New System.Drawing.Point(122, 84)
        Me.LDen28.Size = New System.Drawing.Size(58, 14)
        Me.LDen28.Text = "口座振替"
        Me.TBDen32.ForeColor = System.Drawing.Color.Red
        Me.TBDen32.Location = New System.Drawing.Point(182, 82)
        Me.TBDen32.Size = New System.Drawing.Size(42, 19)
        Me.TBDen32.Text = ""
        Me.LDen25.Location = New System.Drawing.Point(128, 44)
        Me.LDen25.Size = New System.Drawing.Size(52, 16)
        Me.LDen25.Text = "kWhまで"
        Me.LDen23.Location = New System.Drawing.Point(128, 24)
        Me.LDen23.Size = New System.Drawing.Size(52, 16)
        Me.LDen23.Text = "kWhまで"
        Me.LDen22.Location = New System.Drawing.Point(38, 24)
        Me.LDen22.Size = New System.Drawing.Size(56, 16)
        Me.LDen22.Text = "kWh超～"
        Me.LDen27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.LDen27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LDen27.Location = New System.Drawing.Point(4, 84)
        Me.LDen27.Size = New System.Drawing.Size(56, 14)
        Me.LDen27.Text = "燃料調整"
        Me.LDen24.Location = New System.Drawing.Point(38, 44)
        Me.LDen24.Size = New System.Drawing.Size(56, 16)
        Me.LDen24.Text = "kWh超～"
        Me.LDen26.Location = New System.Drawing.Point(38, 64)
        Me.LDen26.Size = New System.Drawing.Size(56, 16)
        Me.LDen26.Text = "kWh超～"
        Me.TBDen22.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TBDen22.Location = New System.Drawing.Point(182, 2)
        Me.TBDen22.Size = New System.Drawing.Size(52, 19)
        Me.TBDen22.Text = ""
        Me.TBDen30.Location = New System.Drawing.Point(182, 62)
        Me.TBDen30.Size = New System.Drawing.Size(52, 19)
        Me.TBDen30.Text = ""
        Me.TBDen25.Location = New System.Drawing.Point(182, 22)
        Me.TBDen25.Size = New System.Drawing.Size(52, 19)
        Me.TBDen25.Text = ""
        Me.TBDen28.Location = New System.Drawing.Point(182, 42)
        Me.TBDen28.Size = New System.Drawing.Size(52, 19)
        Me.TBDen28.Text = ""
        Me.TBDen27.Location = New System.Drawing.Point(96, 42)
        Me.TBDen27.Size = New System.Drawing.Size(30, 19)
        Me.TBDen27.Text = ""
        Me.TBDen24.Location = New System.Drawing.Point(96, 22)
        Me.TBDen24.Size = New System.Drawing.Size(30, 19)
        Me.TBDen24.Text = ""
        Me.TBDen26.Location = New System.Drawing.Point(4, 42)
        Me.TBDen26.ReadOnly = True
        Me.TBDen26.Size = New System.Drawing.Size(30, 19)
        Me.TBDen26.Text = ""
        Me.TBDen29.Location = New System.Drawing.Point(4, 62)
        Me.TBDen29.ReadOnly = True
        Me.TBDen29.Size = New System.Drawing.Size(30, 19)
        Me.TBDen29.Text = ""
        Me.TBDen23.Location = New System.Drawing.Point(4, 22)
        Me.TBDen23.ReadOnly = True
        Me.TBDen23.Size = New System.Drawing.Size(30, 19)
        Me.TBDen23.Text = ""
        Me.TBDen31.Location = New System.Drawing.Point(62, 82)
        Me.TBDen31.Size = New System.Drawing.Size(52, 19)
        Me.TBDen31.Text = ""
        Me.LBDen1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.LBDen1.Location = New System.Drawing.Point(2, 88)
        Me.LBDen1.Size = New System.Drawing.Size(236, 50)
        Me.LDen16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.LDen16.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LDen16.Location = New System.Drawing.Point(130, 70)
        Me.LDen16.Size = New System.Drawing.Size(56, 16)
        Me.LDen16.Text = "前指数→"
        Me.TBDen14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.TBDen14.Location = New System.Drawing.Point(188, 68)
        Me.TBDen14.MaxLength = 6
        Me.TBDen14.Size = New System.Drawing.Size(46, 19)
        Me.TBDen14.Text = ""
        Me.LDen15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.LDen15.Location = New System.Drawing.Point(22, 70)
        Me.LDen15.Size = New System.Drawing.Size(56, 16)
        Me.LDen15.Text = "当指数→"
        Me.TBDen13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.TBDen13.Location = New System.Drawing.Point(80, 68)
        Me.TBDen13.MaxLength = 6
        Me.TBDen13.Size = New System.Drawing.Size(46, 19)
        Me.TBDen13.Text = ""
        Me.LDen11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.LDen11.ForeColor = System.Drawing.Color.Olive
        Me.LDen11.Location = New System.Drawing.Point(22, 26)
        Me.LDen11.Size = New System.Drawing.Size(56, 16)
        Me.LDen11.Text = "使用量→"
        Me.BDen1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular)
        Me.BDen1.Location = New System.Drawing.Point(182, 20)
        Me.BDen1.Size = New System.Drawing.Size(52, 36)
        Me.BDen1.Text = "換算"
        Me.LDen12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.LDen12.ForeColor = System.Drawing.Color.Olive
        Me.LDen12.Location = New System.Drawing.Point(148, 24)
        Me.LDen12.Size = New System.Drawing.Size(32, 16)
        Me.LDen12.Text = "kWh"
        Me.TBDen11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TBDen11.Location = New System.Drawing.Point(80, 20)
        Me.TBDen11.MaxLength = 5
        Me.TBDen11.Size = New System.Drawing.Size(66, 22)
        Me.TBDen11.Text = ""
        Me.LDen13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.LDen13.ForeColor = System.Drawing.Color.Olive
        Me.LDen13.Location = New System.Drawing.Point(34, 48)
        Me.LDen13.Size = New System.Drawing.Size(44, 16)
        Me.LDen13.Text = "料金→"
        Me.TBDen12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TBDen12.Location = New System.Drawing.Point(80, 44)
        Me.TBDen12.MaxLength = 6
        Me.TBDen12.Size = New System.Drawing.Size(76, 22)
        Me.TBDen12.Text = ""
        Me.LDen14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.LDen14.ForeColor = System.Drawing.Color.Olive
        Me.LDen14.Location = New System.Drawing.Point(158, 48)
        Me.LDen14.Size = New System.Drawing.Size(22, 16)
        Me.LDen14.Text = "円"
        Me.LDen2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LDen2.ForeColor = System.Drawing.Color.Red
        Me.LDen2.Location = New System.Drawing.Point(80, 2)
        Me.LDen2.Size = New System.Drawing.Size(158, 12)
        Me.LDen2.Text = "使用しない の電気データ"
        Me.LDen1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LDen1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LDen1.Location = New System.Drawing.Point(2, 2)
        Me.LDen1.Size = New System.Drawing.Size(76, 20)
        Me.LDen1.Text = "電気料金"
        Me.TPDenDat.Controls.Add(Me.BDenDat1)
        Me.TPDenDat.Controls.Add(Me.TBDenDat2)
        Me.TPDenDat.Controls.Add(Me.TBDenDat1)
        Me.TPDenDat.Controls.Add(Me.TBDenDat30)
        Me.TPDenDat.Controls.Add(Me.TBDenDat29)
        Me.TPDenDat.Controls.Add(Me.TBDenDat28)
        Me.TPDenDat.Controls.Add(Me.TBDenDat27)
        Me.TPDenDat.Controls.Add(Me.TBDenDat26)
        Me.TPDenDat.Controls.Add(Me.TBDenDat25)
        Me.TPDenDat.Controls.Add(Me.TBDenDat24)
        Me.TPDenDat.Controls.Add(Me.TBDenDat23)
        Me.TPDenDat.Controls.Add(Me.TBDenDat22)
        Me.TPDenDat.Controls.Add(Me.TBDenDat21)
        Me.TPDenDat.Controls.Add(Me.TBDenDat20)
        Me.TPDenDat.Controls.Add(Me.RBDenDat20)
        Me.TPDenDat.Controls.Add(Me.TBDenDat19)
        Me.TPDenDat.Controls.Add(Me.RBDenDat19)
        Me.TPDenDat.Controls.Add(Me.TBDenDat18)
        Me.TPDenDat.Controls.Add(Me.RBDenDat18)
        Me.TPDenDat.Controls.Add(Me.TBDenDat17)
        Me.TPDenDat.Controls.Add(Me.RBDenDat17)
        Me.TPDenDat.Controls.Add(Me.TBDenDat16)
        Me.TPDenDat.Controls.Add(Me.RBDenDat16)
        Me.TPDenDat.Controls.Add(Me.TBDenDat15)
        Me.TPDenDat.Controls.Add(Me.RBDenDat15)
        Me.TPDenDat.Controls.Add(Me.TBDenDat14)
        Me.TPDenDat.Controls.Add(Me.RBDenDat14)
        Me.TPDenDat.Controls.Add(Me.TBDenDat13)
        Me.TPDenDat.Controls.Add(Me.RBDenDat13)
        Me.TPDenDat.Controls.Add(Me.TBDenDat12)
        Me.TPDenDat.Controls.Add(Me.RBDenDat12)
        Me.TPDenDat.Controls.Add(Me.TBDenDat11)
        Me.TPDenDat.Controls.Add(Me.RBDenDat1)
        Me.TPDenDat.Controls.Add(Me.RBDenDat11)
        Me.TPDenDat.Controls.Add(Me.LDenDat2)
        Me.TPDenDat.Controls.Add(Me.LDenDat1)
        Me.TPDenDat.Location = New System.Drawing.Point(4, 4)
        Me.TPDenDat.Size = New System.Drawing.Size(240, 245)
        Me.TPDenDat.Text = "電気データ"
        Me.BDenDat1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.BDenDat1.Location = New System.Drawing.Point(178, 2)
        Me.BDenDat1.Size = New System.Drawing.Size(60, 20)
        Me.BDenDat1.Text = "更新"
        Me.TBDenDat2.Location = New System.Drawing.Point(178, 24)
        Me.TBDenDat2.ReadOnly = True
        Me.TBDenDat2.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TBDenDat2.Size = New System.Drawing.Size(60, 19)
        Me.TBDenDat2.Text = ""
        Me.TBDenDat1.Location = New System.Drawing.Point(84, 24)
        Me.TBDenDat1.ReadOnly = True
        Me.TBDenDat1.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TBDenDat1.Size = New System.Drawing.Size(92, 19)
        Me.TBDenDat1.Text = ""
        Me.TBDenDat30.Location = New System.Drawing.Point(178, 222)
        Me.TBDenDat30.ReadOnly = True
        Me.TBDenDat30.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TBDenDat30.Size = New System.Drawing.Size(60, 19)
        Me.TBDenDat30.Text = ""
        Me.TBDenDat29.Location = New System.Drawing.Point(178, 202)
        Me.TBDenDat29.ReadOnly = True
        Me.TBDenDat29.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TBDenDat29.Size = New System.Drawing.Size(60, 19)
        Me.TBDenDat29.Text = ""
        Me.TBDenDat28.Location = New System.Drawing.Point(178, 182)
        Me.TBDenDat28.ReadOnly = True
        Me.TBDenDat28.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TBDenDat28.Size = New System.Drawing.Size(60, 19)
        Me.TBDenDat28.Text = ""
        Me.TBDenDat27.Location = New System.Drawing.Point(178, 162)
        Me.TBDenDat27.ReadOnly = True
        Me.TBDenDat27.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TBDenDat27.Size = New System.Drawing.Size(60, 19)
        Me.TBDenDat27.Text = ""
        Me.TBDenDat26.Location = New System.Drawing.Point(178, 142)
        Me.TBDenDat26.ReadOnly = True
        Me.TBDenDat26.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TBDenDat26.Size = New System.Drawing.Size(60, 19)
        Me.TBDenDat26.Text = ""
        Me.TBDenDat25.Location = New System.Drawing.Point(178, 122)
        Me.TBDenDat25.ReadOnly = True
        Me.TBDenDat25.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TBDenDat25.Size = New System.Drawing.Size(60, 19)
        Me.TBDenDat25.Text = ""
        Me.TBDenDat24.Location = New System.Drawing.Point(178, 104)
        Me.TBDenDat24.ReadOnly = True
        Me.TBDenDat24.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TBDenDat24.Size = New System.Drawing.Size(60, 19)
        Me.TBDenDat24.Text = ""
        Me.TBDenDat23.Location = New System.Drawing.Point(178, 84)
        Me.TBDenDat23.ReadOnly = True
        Me.TBDenDat23.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TBDenDat23.Size = New System.Drawing.Size(60, 19)
        Me.TBDenDat23.Text = ""
        Me.TBDenDat22.Location = New System.Drawing.Point(178, 64)
        Me.TBDenDat22.ReadOnly = True
        Me.TBDenDat22.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TBDenDat22.Size = New System.Drawing.Size(60, 19)
        Me.TBDenDat22.Text = ""
        Me.TBDenDat21.Location = New System.Drawing.Point(178, 44)
        Me.TBDenDat21.ReadOnly = True
        Me.TBDenDat21.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TBDenDat21.Size = New System.Drawing.Size(60, 19)
        Me.TBDenDat21.Text = ""
        Me.TBDenDat20.Location = New System.Drawing.Point(78, 224)
        Me.TBDenDat20.ReadOnly = True
        Me.TBDenDat20.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TBDenDat20.Size = New System.Drawing.Size(98, 19)
        Me.TBDenDat20.Text = ""
        Me.RBDenDat20.Location = New System.Drawing.Point(2, 224)
        Me.RBDenDat20.Size = New System.Drawing.Size(74, 18)
        Me.RBDenDat20.Text = "沖縄電力"
        Me.TBDenDat19.Location = New System.Drawing.Point(78, 204)
        Me.TBDenDat19.ReadOnly = True
        Me.TBDenDat19.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TBDenDat19.Size = New System.Drawing.Size(98, 19)
        Me.TBDenDat19.Text = ""
        Me.RBDenDat19.Location = New System.Drawing.Point(2, 204)
        Me.RBDenDat19.Size = New System.Drawing.Size(74, 18)
        Me.RBDenDat19.Text = "九州電力"
        Me.TBDenDat18.Location = New System.Drawing.Point(78, 184)
        Me.TBDenDat18.ReadOnly = True
        Me.TBDenDat18.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TBDenDat18.Size = New System.Drawing.Size(98, 19)
        Me.TBDenDat18.Text = ""
        Me.RBDenDat18.Location = New System.Drawing.Point(2, 184)
        Me.RBDenDat18.Size = New System.Drawing.Size(74, 18)
        Me.RBDenDat18.Text = "四国電力"
        Me.TBDenDat17.Location = New System.Drawing.Point(78, 164)
        Me.TBDenDat17.ReadOnly = True
        Me.TBDenDat17.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TBDenDat17.Size = New System.Drawing.Size(98, 19)
        Me.TBDenDat17.Text = ""
        Me.RBDenDat17.Location = New System.Drawing.Point(2, 164)
        Me.RBDenDat17.Size = New System.Drawing.Size(74, 18)
        Me.RBDenDat17.Text = "中国電力"
        Me.TBDenDat16.Location = New System.Drawing.Point(78, 144)
        Me.TBDenDat16.ReadOnly = True
        Me.TBDenDat16.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TBDenDat16.Size = New System.Drawing.Size(98, 19)
        Me.TBDenDat16.Text = ""
        Me.RBDenDat16.Location = New System.Drawing.Point(2, 144)
        Me.RBDenDat16.Size = New System.Drawing.Size(74, 18)
        Me.RBDenDat16.Text = "関西電力"
        Me.TBDenDat15.Location = New System.Drawing.Point(78, 124)
        Me.TBDenDat15.ReadOnly = True
        Me.TBDenDat15.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TBDenDat15.Size = New System.Drawing.Size(98, 19)
        Me.TBDenDat15.Text = ""
        Me.RBDenDat15.Location = New System.Drawing.Point(2, 124)
        Me.RBDenDat15.Size = New System.Drawing.Size(74, 18)
        Me.RBDenDat15.Text = "北陸電力"
        Me.TBDenDat14.Location = New System.Drawing.Point(78, 104)
        Me.TBDenDat14.ReadOnly = True
        Me.TBDenDat14.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TBDenDat14.Size = New System.Drawing.Size(98, 19)
        Me.TBDenDat14.Text = ""
        Me.RBDenDat14.Location = New System.Drawing.Point(2, 104)
        Me.RBDenDat14.Size = New System.Drawing.Size(74, 18)
        Me.RBDenDat14.Text = "中部電力"
        Me.TBDenDat13.Location = New System.Drawing.Point(78, 84)
        Me.TBDenDat13.ReadOnly = True
        Me.TBDenDat13.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TBDenDat13.Size = New System.Drawing.Size(98, 19)
        Me.TBDenDat13.Text = ""
        Me.RBDenDat13.Location = New System.Drawing.Point(2, 84)
        Me.RBDenDat13.Size = New System.Drawing.Size(74, 18)
        Me.RBDenDat13.Text = "東京電力"
        Me.TBDenDat12.Location = New System.Drawing.Point(78, 64)
        Me.TBDenDat12.ReadOnly = True
        Me.TBDenDat12.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TBDenDat12.Size = New System.Drawing.Size(98, 19)
        Me.TBDenDat12.Text = ""
        Me.RBDenDat12.Location = New System.Drawing.Point(2, 64)
        Me.RBDenDat12.Size = New System.Drawing.Size(74, 18)
        Me.RBDenDat12.Text = "東北電力"
        Me.TBDenDat11.Location = New System.Drawing.Point(88, 44)
        Me.TBDenDat11.ReadOnly = True
        Me.TBDenDat11.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TBDenDat11.Size = New System.Drawing.Size(88, 19)
        Me.TBDenDat11.Text = ""
        Me.RBDenDat1.Checked = True
        Me.RBDenDat1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RBDenDat1.Location = New System.Drawing.Point(2, 24)
        Me.RBDenDat1.Size = New System.Drawing.Size(80, 18)
        Me.RBDenDat1.Text = "使用しない"
        Me.RBDenDat11.Location = New System.Drawing.Point(2, 44)
        Me.RBDenDat11.Size = New System.Drawing.Size(84, 18)
        Me.RBDenDat11.Text = "北海道電力"
        Me.LDenDat2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LDenDat2.ForeColor = System.Drawing.Color.Red
        Me.LDenDat2.Location = New System.Drawing.Point(88, 2)
        Me.LDenDat2.Size = New System.Drawing.Size(88, 12)
        Me.LDenDat2.Text = "2008.11.03現在"
        Me.LDenDat1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LDenDat1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LDenDat1.Location = New System.Drawing.Point(2, 2)
        Me.LDenDat1.Size = New System.Drawing.Size(84, 20)
        Me.LDenDat1.Text = "電気データ"
        Me.TPDenCo2.Controls.Add(Me.TBDenCo2_11)
        Me.TPDenCo2.Controls.Add(Me.TBDenCo2_4)
        Me.TPDenCo2.Controls.Add(Me.LabelDen15)
        Me.TPDenCo2.Controls.Add(Me.LabelDen11)
        Me.TPDenCo2.Controls.Add(Me.TBDenCo2_8)
        Me.TPDenCo2.Controls.Add(Me.LabelDen8)
        Me.TPDenCo2.Controls.Add(Me.TBDenCo2_5)
        Me.TPDenCo2.Controls.Add(Me.TBDenCo2_6)
        Me.TPDenCo2.Controls.Add(Me.LabelDen6)
        Me.TPDenCo2.Controls.Add(Me.LabelDen3)
        Me.TPDenCo2.Controls.Add(Me.LabelDen2)
        Me.TPDenCo2.Controls.Add(Me.LabelDen5)
        Me.TPDenCo2.Controls.Add(Me.LabelDen4)
        Me.TPDenCo2.Controls.Add(Me.LabelDen1)
        Me.TPDenCo2.Controls.Add(Me.LabelDen7)
        Me.TPDenCo2.Controls.Add(Me.TBDenCo2_1)
        Me.TPDenCo2.Controls.Add(Me.LabelDen13)
        Me.TPDenCo2.Controls.Add(Me.TBDenCo2_7)
        Me.TPDenCo2.Controls.Add(Me.LabelDen12)
        Me.TPDenCo2.Controls.Add(Me.TBDenCo2_3)
        Me.TPDenCo2.Controls.Add(Me.TBDenCo2_2)
        Me.TPDenCo2.Controls.Add(Me.LabelDen10)
        Me.TPDenCo2.Controls.Add(Me.LabelDen9)
        Me.TPDenCo2.Controls.Add(Me.ButtonDen1)
        Me.TPDenCo2.Controls.Add(Me.LabelDen14)
        Me.TPDenCo2.Location = New System.Drawing.Point(4, 4)
        Me.TPDenCo2.Size = New System.Drawing.Size(240, 245)
        Me.TPDenCo2.Text = "電気料・Co2"
        Me.TBDenCo2_11.Location = New System.Drawing.Point(4, 167)
        Me.TBDenCo2_11.Multiline = True
        Me.TBDenCo2_11.ReadOnly = True
        Me.TBDenCo2_11.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TBDenCo2_11.Size = New System.Drawing.Size(232, 74)
        Me.TBDenCo2_11.Text = "①使用電力（Ｗ）と使用時間（ｈ）を入力　→　電気料金とＣｏ２排出量の計算をクリッ" & _
            "ク" & ChrW(13) & ChrW(10) & "②1kWhの料金(円)は、例．東京電力（2008-06-27参照）　12" & _
            "0kWhまで1kWh（16.05円）、120kWhをこえ300kWhまで（21.04円）、300kW" & _
            "hをこえ（22.31円）となっています。" & ChrW(13) & ChrW(10) & "　どの金額を採用するかは、ご自分で判断してくださ" & _
            "い。" & ChrW(13) & ChrW(10) & "　私なら、安めなら16.05円、高めなら22円とします。" & ChrW(13) & ChrW(10) & "注意)基本料など" & _
            "計算に入れてませんので、毎月の家の電気料金とは違います。" & ChrW(13) & ChrW(10) & "③Ｃ" & _
            "ｏ２排出係数(kg/kWh)は、電気会社により違います。" & ChrW(13) & ChrW(10) & "　原子力や水力発電は発電するときＣｏ２を排出しな" & _
            "いそうですが、火力発電は排出します。" & ChrW(13) & ChrW(10) & "　ご自分の契約している電気会社のホームページで、Ｃ" & _
            "ｏ２排出係数を確認してください。" & ChrW(13) & ChrW(10) & "　例．東京電力（2008-06-27参照）2006年度実績で0.339です" & _
            "。" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "私の使い方" & ChrW(13) & ChrW(10) & "この計算は、個別の電気料金とＣｏ２排出量が知りたくて作成しま" & _
            "した。" & ChrW(13) & ChrW(10) & "例えば、ラジオ5Wx10hの電気料金とかです。" & ChrW(13) & ChrW(10) & "また、逆算ですが我家の１ヶ月分の電気使用量が216kW位だとす" & _
            "ると、300Wx24h x30日 216kWh。" & ChrW(13) & ChrW(10) & "某電気店で販売されていた冷蔵庫の例ですが、年間消費電力量590kWhで年間電" & _
            "気代は12,890円と表示されていました。" & ChrW(13) & ChrW(10) & "これを計算式で逆算しますと、68.3Wx24h x30日 49" & _
            ".18kWh（1081.87円）、1kWhの料金22円ほどでした。" & ChrW(13) & ChrW(10) & "現在使用中の冷蔵庫は月30kWhと表示されていますので41.7Wx24h x30日 30.02kWh" & _
            "（660.53円）"
        Me.TBDenCo2_4.BackColor = System.Drawing.Color.LightCyan
        Me.TBDenCo2_4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TBDenCo2_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TBDenCo2_4.Location = New System.Drawing.Point(60, 77)
        Me.TBDenCo2_4.Size = New System.Drawing.Size(44, 22)
        Me.TBDenCo2_4.Text = ""
        Me.LabelDen15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.LabelDen15.ForeColor = System.Drawing.Color.Blue
        Me.LabelDen15.Location = New System.Drawing.Point(4, 75)
        Me.LabelDen15.Size = New System.Drawing.Size(54, 28)
        Me.LabelDen15.Text = "1kWhの料金（円）"
        Me.LabelDen11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelDen11.Location = New System.Drawing.Point(214, 121)
        Me.LabelDen11.Size = New System.Drawing.Size(22, 18)
        Me.LabelDen11.Text = "kg"
        Me.TBDenCo2_8.BackColor = System.Drawing.Color.Bisque
        Me.TBDenCo2_8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TBDenCo2_8.Location = New System.Drawing.Point(152, 143)
        Me.TBDenCo2_8.Size = New System.Drawing.Size(60, 22)
        Me.TBDenCo2_8.Text = ""
        Me.LabelDen8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelDen8.Location = New System.Drawing.Point(216, 77)
        Me.LabelDen8.Size = New System.Drawing.Size(20, 18)
        Me.LabelDen8.Text = "円"
        Me.TBDenCo2_5.BackColor = System.Drawing.Color.LightYellow
        Me.TBDenCo2_5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TBDenCo2_5.Location = New System.Drawing.Point(152, 75)
        Me.TBDenCo2_5.Size = New System.Drawing.Size(60, 22)
        Me.TBDenCo2_5.Text = ""
        Me.TBDenCo2_6.BackColor = System.Drawing.Color.Bisque
        Me.TBDenCo2_6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TBDenCo2_6.Location = New System.Drawing.Point(152, 119)
        Me.TBDenCo2_6.Size = New System.Drawing.Size(60, 22)
        Me.TBDenCo2_6.Text = ""
        Me.LabelDen6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelDen6.Location = New System.Drawing.Point(216, 53)
        Me.LabelDen6.Size = New System.Drawing.Size(20, 18)
        Me.LabelDen6.Text = "円"
        Me.LabelDen3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelDen3.Location = New System.Drawing.Point(154, 33)
        Me.LabelDen3.Size = New System.Drawing.Size(61, 16)
        Me.LabelDen3.Text = "電気料金"
        Me.LabelDen2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelDen2.Location = New System.Drawing.Point(86, 33)
        Me.LabelDen2.Size = New System.Drawing.Size(61, 16)
        Me.LabelDen2.Text = "使用時間"
        Me.LabelDen5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelDen5.Location = New System.Drawing.Point(118, 53)
        Me.LabelDen5.Size = New System.Drawing.Size(32, 18)
        Me.LabelDen5.Text = "h ="
        Me.LabelDen4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelDen4.Location = New System.Drawing.Point(52, 53)
        Me.LabelDen4.Size = New System.Drawing.Size(34, 18)
        Me.LabelDen4.Text = "W x"
        Me.LabelDen1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelDen1.Location = New System.Drawing.Point(4, 33)
        Me.LabelDen1.Size = New System.Drawing.Size(61, 16)
        Me.LabelDen1.Text = "使用電力"
        Me.LabelDen7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelDen7.Location = New System.Drawing.Point(112, 79)
        Me.LabelDen7.Size = New System.Drawing.Size(38, 16)
        Me.LabelDen7.Text = "x30日"
        Me.TBDenCo2_1.BackColor = System.Drawing.Color.LightYellow
        Me.TBDenCo2_1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TBDenCo2_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TBDenCo2_1.Location = New System.Drawing.Point(4, 51)
        Me.TBDenCo2_1.Size = New System.Drawing.Size(44, 22)
        Me.TBDenCo2_1.Text = ""
        Me.LabelDen13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelDen13.Location = New System.Drawing.Point(214, 145)
        Me.LabelDen13.Size = New System.Drawing.Size(22, 18)
        Me.LabelDen13.Text = "kg"
        Me.TBDenCo2_7.BackColor = System.Drawing.Color.LightCyan
        Me.TBDenCo2_7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TBDenCo2_7.Location = New System.Drawing.Point(66, 143)
        Me.TBDenCo2_7.Size = New System.Drawing.Size(44, 22)
        Me.TBDenCo2_7.Text = ""
        Me.LabelDen12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelDen12.Location = New System.Drawing.Point(112, 147)
        Me.LabelDen12.Size = New System.Drawing.Size(38, 16)
        Me.LabelDen12.Text = "x30日"
        Me.TBDenCo2_3.BackColor = System.Drawing.Color.LightYellow
        Me.TBDenCo2_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TBDenCo2_3.Location = New System.Drawing.Point(152, 51)
        Me.TBDenCo2_3.Size = New System.Drawing.Size(60, 22)
        Me.TBDenCo2_3.Text = ""
        Me.TBDenCo2_2.BackColor = System.Drawing.Color.LightYellow
        Me.TBDenCo2_2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TBDenCo2_2.Location = New System.Drawing.Point(88, 51)
        Me.TBDenCo2_2.Size = New System.Drawing.Size(26, 22)
        Me.TBDenCo2_2.Text = ""
        Me.LabelDen10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelDen10.Location = New System.Drawing.Point(76, 121)
        Me.LabelDen10.Size = New System.Drawing.Size(74, 16)
        Me.LabelDen10.Text = "Ｃｏ２排出量"
        Me.LabelDen9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelDen9.ForeColor = System.Drawing.Color.Blue
        Me.LabelDen9.Location = New System.Drawing.Point(4, 121)
        Me.LabelDen9.Size = New System.Drawing.Size(60, 44)
        Me.LabelDen9.Text = "Ｃｏ２排出係数（kg/kWh）"
        Me.ButtonDen1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.ButtonDen1.Location = New System.Drawing.Point(4, 3)
        Me.ButtonDen1.Size = New System.Drawing.Size(208, 26)
        Me.ButtonDen1.Text = "電気料金とＣｏ２排出量の計算"
        Me.LabelDen14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelDen14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelDen14.Location = New System.Drawing.Point(4, 101)
        Me.LabelDen14.Size = New System.Drawing.Size(232, 16)
        Me.LabelDen14.Text = "x1日=0Wh  x30日=0kWh"
        Me.LabelDen14.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TPGas.Controls.Add(Me.LGas16)
        Me.TPGas.Controls.Add(Me.TBGas14)
        Me.TPGas.Controls.Add(Me.LGas15)
        Me.TPGas.Controls.Add(Me.PGas1)
        Me.TPGas.Controls.Add(Me.TBGas13)
        Me.TPGas.Controls.Add(Me.LGas11)
        Me.TPGas.Controls.Add(Me.BGas1)
        Me.TPGas.Controls.Add(Me.LGas12)
        Me.TPGas.Controls.Add(Me.TBGas11)
        Me.TPGas.Controls.Add(Me.LGas13)
        Me.TPGas.Controls.Add(Me.TBGas12)
        Me.TPGas.Controls.Add(Me.LGas14)
        Me.TPGas.Controls.Add(Me.LGas2)
        Me.TPGas.Controls.Add(Me.LGas1)
        Me.TPGas.Controls.Add(Me.LBGas1)
        Me.TPGas.Location = New System.Drawing.Point(4, 4)
        Me.TPGas.Size = New System.Drawing.Size(240, 245)
        Me.TPGas.Text = "ガス料金"
        Me.LGas16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.LGas16.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LGas16.Location = New System.Drawing.Point(130, 74)
        Me.LGas16.Size = New System.Drawing.Size(56, 16)
        Me.LGas16.Text = "前指数→"
        Me.TBGas14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.TBGas14.Location = New System.Drawing.Point(188, 72)
        Me.TBGas14.MaxLength = 6
        Me.TBGas14.Size = New System.Drawing.Size(46, 19)
        Me.TBGas14.Text = ""
        Me.LGas15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.LGas15.Location = New System.Drawing.Point(22, 74)
        Me.LGas15.Size = New System.Drawing.Size(56, 16)
        Me.LGas15.Text = "当指数→"
        Me.PGas1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PGas1.Controls.Add(Me.TBGas21)
        Me.PGas1.Controls.Add(Me.LGas27)
        Me.PGas1.Controls.Add(Me.TBGas30)
        Me.PGas1.Controls.Add(Me.LGas21)
        Me.PGas1.Controls.Add(Me.LGas26)
        Me.PGas1.Controls.Add(Me.TBGas29)
        Me.PGas1.Controls.Add(Me.TBGas31)
        Me.PGas1.Controls.Add(Me.TBGas32)
        Me.PGas1.Controls.Add(Me.LGas25)
        Me.PGas1.Controls.Add(Me.LGas23)
        Me.PGas1.Controls.Add(Me.TBGas25)
        Me.PGas1.Controls.Add(Me.LGas24)
        Me.PGas1.Controls.Add(Me.LGas22)
        Me.PGas1.Controls.Add(Me.TBGas23)
        Me.PGas1.Controls.Add(Me.TBGas24)
        Me.PGas1.Controls.Add(Me.TBGas27)
        Me.PGas1.Controls.Add(Me.TBGas28)
        Me.PGas1.Controls.Add(Me.TBGas26)
        Me.PGas1.Controls.Add(Me.TBGas22)
        Me.PGas1.Location = New System.Drawing.Point(2, 158)
        Me.PGas1.Size = New System.Drawing.Size(236, 84)
        Me.TBGas21.Location = New System.Drawing.Point(2, 22)
        Me.TBGas21.Size = New System.Drawing.Size(30, 19)
        Me.TBGas21.Text = ""
        Me.LGas27.Location = New System.Drawing.Point(108, 64)
        Me.LGas27.Size = New System.Drawing.Size(22, 16)
        Me.LGas27.Text = "m3"
        Me.TBGas30.Location = New System.Drawing.Point(76, 62)
        Me.TBGas30.Size = New System.Drawing.Size(30, 19)
        Me.TBGas30.Text = ""
        Me.LGas21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.LGas21.Location = New System.Drawing.Point(132, 4)
        Me.LGas21.Size = New System.Drawing.Size(102, 16)
        Me.LGas21.Text = "基本 / 単位(1m3)"
        Me.LGas26.Location = New System.Drawing.Point(36, 64)
        Me.LGas26.Size = New System.Drawing.Size(38, 16)
        Me.LGas26.Text = "超～"
        Me.TBGas29.Location = New System.Drawing.Point(2, 62)
        Me.TBGas29.ReadOnly = True
        Me.TBGas29.Size = New System.Drawing.Size(30, 19)
        Me.TBGas29.Text = ""
        Me.TBGas31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TBGas31.Location = New System.Drawing.Point(132, 62)
        Me.TBGas31.Size = New System.Drawing.Size(50, 19)
        Me.TBGas31.Text = ""
        Me.TBGas32.Location = New System.Drawing.Point(184, 62)
        Me.TBGas32.Size = New System.Drawing.Size(50, 19)
        Me.TBGas32.Text = ""
        Me.LGas25.Location = New System.Drawing.Point(108, 44)
        Me.LGas25.Size = New System.Drawing.Size(22, 16)
        Me.LGas25.Text = "m3"
        Me.LGas23.Location = New System.Drawing.Point(108, 24)
        Me.LGas23.Size = New System.Drawing.Size(22, 16)
        Me.LGas23.Text = "m3"
        Me.TBGas25.Location = New System.Drawing.Point(2, 42)
        Me.TBGas25.ReadOnly = True
        Me.TBGas25.Size = New System.Drawing.Size(30, 19)
        Me.TBGas25.Text = ""
        Me.LGas24.Location = New System.Drawing.Point(34, 44)
        Me.LGas24.Size = New System.Drawing.Size(40, 16)
        Me.LGas24.Text = "超～"
        Me.LGas22.Location = New System.Drawing.Point(34, 24)
        Me.LGas22.Size = New System.Drawing.Size(40, 16)
        Me.LGas22.Text = "超～"
        Me.TBGas23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TBGas23.Location = New System.Drawing.Point(132, 22)
        Me.TBGas23.Size = New System.Drawing.Size(50, 19)
        Me.TBGas23.Text = ""
        Me.TBGas24.Location = New System.Drawing.Point(184, 22)
        Me.TBGas24.Size = New System.Drawing.Size(50, 19)
        Me.TBGas24.Text = ""
        Me.TBGas27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TBGas27.Location = New System.Drawing.Point(132, 42)
        Me.TBGas27.Size = New System.Drawing.Size(50, 19)
        Me.TBGas27.Text = ""
        Me.TBGas28.Location = New System.Drawing.Point(184, 42)
        Me.TBGas28.Size = New System.Drawing.Size(50, 19)
        Me.TBGas28.Text = ""
        Me.TBGas26.Location = New System.Drawing.Point(76, 42)
        Me.TBGas26.Size = New System.Drawing.Size(30, 19)
        Me.TBGas26.Text = ""
        Me.TBGas22.Location = New System.Drawing.Point(76, 22)
        Me.TBGas22.Size = New System.Drawing.Size(30, 19)
        Me.TBGas22.Text = ""
        Me.TBGas13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.TBGas13.Location = New System.Drawing.Point(80, 72)
        Me.TBGas13.MaxLength = 6
        Me.TBGas13.Size = New System.Drawing.Size(46, 19)
        Me.TBGas13.Text = ""
        Me.LGas11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.LGas11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LGas11.Location = New System.Drawing.Point(22, 30)
        Me.LGas11.Size = New System.Drawing.Size(56, 16)
        Me.LGas11.Text = "使用量→"
        Me.BGas1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular)
        Me.BGas1.Location = New System.Drawing.Point(182, 20)
        Me.BGas1.Size = New System.Drawing.Size(52, 36)
        Me.BGas1.Text = "換算"
        Me.LGas12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.LGas12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LGas12.Location = New System.Drawing.Point(148, 28)
        Me.LGas12.Size = New System.Drawing.Size(24, 16)
        Me.LGas12.Text = "m3"
        Me.TBGas11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TBGas11.Location = New System.Drawing.Point(80, 24)
        Me.TBGas11.MaxLength = 5
        Me.TBGas11.Size = New System.Drawing.Size(66, 22)
        Me.TBGas11.Text = ""
        Me.LGas13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.LGas13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LGas13.Location = New System.Drawing.Point(34, 52)
        Me.LGas13.Size = New System.Drawing.Size(44, 16)
        Me.LGas13.Text = "料金→"
        Me.TBGas12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TBGas12.Location = New System.Drawing.Point(80, 48)
        Me.TBGas12.MaxLength = 6
        Me.TBGas12.Size = New System.Drawing.Size(76, 22)
        Me.TBGas12.Text = ""
        Me.LGas14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.LGas14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LGas14.Location = New System.Drawing.Point(158, 52)
        Me.LGas14.Size = New System.Drawing.Size(22, 16)
        Me.LGas14.Text = "円"
        Me.LGas2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LGas2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LGas2.Location = New System.Drawing.Point(80, 1)
        Me.LGas2.Size = New System.Drawing.Size(158, 12)
        Me.LGas2.Text = "設定項目数に注意"
        Me.LGas1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LGas1.ForeColor = System.Drawing.Color.Red
        Me.LGas1.Location = New System.Drawing.Point(2, 1)
        Me.LGas1.Size = New System.Drawing.Size(76, 20)
        Me.LGas1.Text = "ガス料金"
        Me.LBGas1.Location = New System.Drawing.Point(2, 94)
        Me.LBGas1.Size = New System.Drawing.Size(236, 62)
        Me.TPSui.Controls.Add(Me.PSui2)
        Me.TPSui.Controls.Add(Me.Label37)
        Me.TPSui.Controls.Add(Me.LBSui1)
        Me.TPSui.Controls.Add(Me.PSui1)
        Me.TPSui.Controls.Add(Me.LSui16)
        Me.TPSui.Controls.Add(Me.TBSui14)
        Me.TPSui.Controls.Add(Me.LSui15)
        Me.TPSui.Controls.Add(Me.TBSui13)
        Me.TPSui.Controls.Add(Me.LSui11)
        Me.TPSui.Controls.Add(Me.BSui1)
        Me.TPSui.Controls.Add(Me.LSui12)
        Me.TPSui.Controls.Add(Me.TBSui11)
        Me.TPSui.Controls.Add(Me.LSui13)
        Me.TPSui.Controls.Add(Me.TBSui12)
        Me.TPSui.Controls.Add(Me.LSui14)
        Me.TPSui.Controls.Add(Me.LSui2)
        Me.TPSui.Controls.Add(Me.LSui1)
        Me.TPSui.Location = New System.Drawing.Point(4, 4)
        Me.TPSui.Size = New System.Drawing.Size(240, 245)
        Me.TPSui.Text = "水道料金"
        Me.PSui2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PSui2.Controls.Add(Me.LSui31)
        Me.PSui2.Controls.Add(Me.LSui32)
        Me.PSui2.Controls.Add(Me.TBSui31)
        Me.PSui2.Controls.Add(Me.LSui34)
        Me.PSui2.Controls.Add(Me.LSui33)
        Me.PSui2.Controls.Add(Me.TBSui32)
        Me.PSui2.Controls.Add(Me.TBSui35)
        Me.PSui2.Controls.Add(Me.TBSui34)
        Me.PSui2.Controls.Add(Me.TBSui33)
        Me.PSui2.Location = New System.Drawing.Point(2, 186)
        Me.PSui2.Size = New System.Drawing.Size(236, 44)
        Me.LSui31.Location = New System.Drawing.Point(4, 4)
        Me.LSui31.Size = New System.Drawing.Size(88, 16)
        Me.LSui31.Text = "下水道基本料"
        Me.LSui32.Location = New System.Drawing.Point(134, 4)
        Me.LSui32.Size = New System.Drawing.Size(46, 16)
        Me.LSui32.Text = "m3まで"
        Me.TBSui31.Location = New System.Drawing.Point(94, 2)
        Me.TBSui31.Size = New System.Drawing.Size(36, 19)
        Me.TBSui31.Text = ""
        Me.LSui34.Location = New System.Drawing.Point(134, 24)
        Me.LSui34.Size = New System.Drawing.Size(46, 16)
        Me.LSui34.Text = "m3まで"
        Me.LSui33.Location = New System.Drawing.Point(44, 24)
        Me.LSui33.Size = New System.Drawing.Size(48, 16)
        Me.LSui33.Text = "m3～"
        Me.TBSui32.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TBSui32.Location = New System.Drawing.Point(182, 2)
        Me.TBSui32.Size = New System.Drawing.Size(52, 19)
        Me.TBSui32.Text = ""
        Me.TBSui35.Location = New System.Drawing.Point(182, 22)
        Me.TBSui35.Size = New System.Drawing.Size(52, 19)
        Me.TBSui35.Text = ""
        Me.TBSui34.Location = New System.Drawing.Point(94, 22)
        Me.TBSui34.Size = New System.Drawing.Size(36, 19)
        Me.TBSui34.Text = ""
        Me.TBSui33.Location = New System.Drawing.Point(4, 22)
        Me.TBSui33.ReadOnly = True
        Me.TBSui33.Size = New System.Drawing.Size(36, 19)
        Me.TBSui33.Text = ""
        Me.Label37.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Label37.ForeColor = System.Drawing.Color.Blue
        Me.Label37.Location = New System.Drawing.Point(96, 234)
        Me.Label37.Size = New System.Drawing.Size(142, 10)
        Me.Label37.Text = "設定は、水道料金②へつづく"
        Me.LBSui1.Location = New System.Drawing.Point(2, 88)
        Me.LBSui1.Size = New System.Drawing.Size(236, 50)
        Me.PSui1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PSui1.Controls.Add(Me.LSui21)
        Me.PSui1.Controls.Add(Me.LSui22)
        Me.PSui1.Controls.Add(Me.TBSui21)
        Me.PSui1.Controls.Add(Me.LSui24)
        Me.PSui1.Controls.Add(Me.LSui23)
        Me.PSui1.Controls.Add(Me.TBSui22)
        Me.PSui1.Controls.Add(Me.TBSui25)
        Me.PSui1.Controls.Add(Me.TBSui24)
        Me.PSui1.Controls.Add(Me.TBSui23)
        Me.PSui1.Location = New System.Drawing.Point(2, 140)
        Me.PSui1.Size = New System.Drawing.Size(236, 44)
        Me.LSui21.Location = New System.Drawing.Point(4, 4)
        Me.LSui21.Size = New System.Drawing.Size(88, 16)
        Me.LSui21.Text = "上水道基本料"
        Me.LSui22.Location = New System.Drawing.Point(134, 4)
        Me.LSui22.Size = New System.Drawing.Size(46, 16)
        Me.LSui22.Text = "m3まで"
        Me.TBSui21.Location = New System.Drawing.Point(94, 2)
        Me.TBSui21.Size = New System.Drawing.Size(36, 19)
        Me.TBSui21.Text = ""
        Me.LSui24.Location = New System.Drawing.Point(134, 24)
        Me.LSui24.Size = New System.Drawing.Size(46, 16)
        Me.LSui24.Text = "m3まで"
        Me.LSui23.Location = New System.Drawing.Point(44, 24)
        Me.LSui23.Size = New System.Drawing.Size(48, 16)
        Me.LSui23.Text = "m3～"
        Me.TBSui22.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TBSui22.Location = New System.Drawing.Point(182, 2)
        Me.TBSui22.Size = New System.Drawing.Size(52, 19)
        Me.TBSui22.Text = ""
        Me.TBSui25.Location = New System.Drawing.Point(182, 22)
        Me.TBSui25.Size = New System.Drawing.Size(52, 19)
        Me.TBSui25.Text = ""
        Me.TBSui24.Location = New System.Drawing.Point(94, 22)
        Me.TBSui24.Size = New System.Drawing.Size(36, 19)
        Me.TBSui24.Text = ""
        Me.TBSui23.Location = New System.Drawing.Point(4, 22)
        Me.TBSui23.ReadOnly = True
        Me.TBSui23.Size = New System.Drawing.Size(36, 19)
        Me.TBSui23.Text = ""
        Me.LSui16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.LSui16.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LSui16.Location = New System.Drawing.Point(130, 70)
        Me.LSui16.Size = New System.Drawing.Size(56, 16)
        Me.LSui16.Text = "前指数→"
        Me.TBSui14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.TBSui14.Location = New System.Drawing.Point(188, 68)
        Me.TBSui14.MaxLength = 6
        Me.TBSui14.Size = New System.Drawing.Size(46, 19)
        Me.TBSui14.Text = ""
        Me.LSui15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.LSui15.Location = New System.Drawing.Point(22, 70)
        Me.LSui15.Size = New System.Drawing.Size(56, 16)
        Me.LSui15.Text = "当指数→"
        Me.TBSui13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.TBSui13.Location = New System.Drawing.Point(80, 68)
        Me.TBSui13.MaxLength = 6
        Me.TBSui13.Size = New System.Drawing.Size(46, 19)
        Me.TBSui13.Text = ""
        Me.LSui11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.LSui11.ForeColor = System.Drawing.Color.Navy
        Me.LSui11.Location = New System.Drawing.Point(22, 26)
        Me.LSui11.Size = New System.Drawing.Size(56, 16)
        Me.LSui11.Text = "使用量→"
        Me.BSui1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular)
        Me.BSui1.Location = New System.Drawing.Point(182, 20)
        Me.BSui1.Size = New System.Drawing.Size(52, 36)
        Me.BSui1.Text = "換算"
        Me.LSui12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.LSui12.ForeColor = System.Drawing.Color.Navy
        Me.LSui12.Location = New System.Drawing.Point(148, 24)
        Me.LSui12.Size = New System.Drawing.Size(24, 16)
        Me.LSui12.Text = "m3"
        Me.TBSui11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TBSui11.Location = New System.Drawing.Point(80, 20)
        Me.TBSui11.MaxLength = 5
        Me.TBSui11.Size = New System.Drawing.Size(66, 22)
        Me.TBSui11.Text = ""
        Me.LSui13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.LSui13.ForeColor = System.Drawing.Color.Blue
        Me.LSui13.Location = New System.Drawing.Point(34, 48)
        Me.LSui13.Size = New System.Drawing.Size(44, 16)
        Me.LSui13.Text = "料金→"
        Me.TBSui12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TBSui12.Location = New System.Drawing.Point(80, 44)
        Me.TBSui12.MaxLength = 6
        Me.TBSui12.ReadOnly = True
        Me.TBSui12.Size = New System.Drawing.Size(76, 22)
        Me.TBSui12.Text = ""
        Me.LSui14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.LSui14.ForeColor = System.Drawing.Color.Blue
        Me.LSui14.Location = New System.Drawing.Point(158, 48)
        Me.LSui14.Size = New System.Drawing.Size(22, 16)
        Me.LSui14.Text = "円"
        Me.LSui2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LSui2.ForeColor = System.Drawing.Color.Red
        Me.LSui2.Location = New System.Drawing.Point(80, 2)
        Me.LSui2.Size = New System.Drawing.Size(158, 12)
        Me.LSui2.Text = "設定は水道料金②につづく"
        Me.LSui1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LSui1.ForeColor = System.Drawing.Color.Blue
        Me.LSui1.Location = New System.Drawing.Point(2, 2)
        Me.LSui1.Size = New System.Drawing.Size(76, 20)
        Me.LSui1.Text = "水道料金"
        Me.TPSui2.Controls.Add(Me.PSui2_3)
        Me.TPSui2.Controls.Add(Me.LSui2_1)
        Me.TPSui2.Controls.Add(Me.PSui2_1)
        Me.TPSui2.Controls.Add(Me.PSui2_2)
        Me.TPSui2.Location = New System.Drawing.Point(4, 4)
        Me.TPSui2.Size = New System.Drawing.Size(240, 245)
        Me.TPSui2.Text = "水道料金②"
        Me.PSui2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PSui2_3.Controls.Add(Me.TBSui2_53)
        Me.PSui2_3.Controls.Add(Me.LSui2_52)
        Me.PSui2_3.Controls.Add(Me.LSui2_51)
        Me.PSui2_3.Controls.Add(Me.TBSui2_52)
        Me.PSui2_3.Controls.Add(Me.RBSui2_51)
        Me.PSui2_3.Controls.Add(Me.RBSui2_52)
        Me.PSui2_3.Controls.Add(Me.TBSui2_51)
        Me.PSui2_3.Location = New System.Drawing.Point(2, 196)
        Me.PSui2_3.Size = New System.Drawing.Size(236, 44)
        Me.TBSui2_53.Location = New System.Drawing.Point(182, 22)
        Me.TBSui2_53.Size = New System.Drawing.Size(52, 19)
        Me.TBSui2_53.Text = ""
        Me.LSui2_52.Location = New System.Drawing.Point(158, 24)
        Me.LSui2_52.Size = New System.Drawing.Size(22, 16)
        Me.LSui2_52.Text = "②"
        Me.LSui2_51.Location = New System.Drawing.Point(4, 24)
        Me.LSui2_51.Size = New System.Drawing.Size(90, 16)
        Me.LSui2_51.Text = "その他の料金①"
        Me.TBSui2_52.Location = New System.Drawing.Point(96, 22)
        Me.TBSui2_52.Size = New System.Drawing.Size(52, 19)
        Me.TBSui2_52.Text = ""
        Me.RBSui2_51.Location = New System.Drawing.Point(4, 4)
        Me.RBSui2_51.Size = New System.Drawing.Size(98, 16)
        Me.RBSui2_51.Text = "メーター使用料"
        Me.RBSui2_52.Checked = True
        Me.RBSui2_52.Location = New System.Drawing.Point(106, 4)
        Me.RBSui2_52.Size = New System.Drawing.Size(46, 16)
        Me.RBSui2_52.Text = "なし"
        Me.TBSui2_51.Location = New System.Drawing.Point(182, 2)
        Me.TBSui2_51.Size = New System.Drawing.Size(52, 19)
        Me.TBSui2_51.Text = ""
        Me.LSui2_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LSui2_1.ForeColor = System.Drawing.Color.Blue
        Me.LSui2_1.Location = New System.Drawing.Point(2, 4)
        Me.LSui2_1.Size = New System.Drawing.Size(146, 16)
        Me.LSui2_1.Text = "水道料金の設定のつづき"
        Me.PSui2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PSui2_1.Controls.Add(Me.LSui2_18)
        Me.PSui2_1.Controls.Add(Me.TBSui2_21)
        Me.PSui2_1.Controls.Add(Me.LSui2_17)
        Me.PSui2_1.Controls.Add(Me.TBSui2_22)
        Me.PSui2_1.Controls.Add(Me.TBSui2_20)
        Me.PSui2_1.Controls.Add(Me.LSui2_16)
        Me.PSui2_1.Controls.Add(Me.TBSui2_18)
        Me.PSui2_1.Controls.Add(Me.LSui2_15)
        Me.PSui2_1.Controls.Add(Me.TBSui2_19)
        Me.PSui2_1.Controls.Add(Me.TBSui2_17)
        Me.PSui2_1.Controls.Add(Me.LSui2_14)
        Me.PSui2_1.Controls.Add(Me.TBSui2_15)
        Me.PSui2_1.Controls.Add(Me.LSui2_12)
        Me.PSui2_1.Controls.Add(Me.LSui2_11)
        Me.PSui2_1.Controls.Add(Me.LSui2_13)
        Me.PSui2_1.Controls.Add(Me.TBSui2_16)
        Me.PSui2_1.Controls.Add(Me.TBSui2_13)
        Me.PSui2_1.Controls.Add(Me.TBSui2_12)
        Me.PSui2_1.Controls.Add(Me.TBSui2_14)
        Me.PSui2_1.Controls.Add(Me.TBSui2_11)
        Me.PSui2_1.Location = New System.Drawing.Point(2, 22)
        Me.PSui2_1.Size = New System.Drawing.Size(236, 84)
        Me.LSui2_18.Location = New System.Drawing.Point(134, 64)
        Me.LSui2_18.Size = New System.Drawing.Size(46, 16)
        Me.LSui2_18.Text = "m3まで"
        Me.TBSui2_21.Location = New System.Drawing.Point(86, 62)
        Me.TBSui2_21.Size = New System.Drawing.Size(44, 19)
        Me.TBSui2_21.Text = ""
        Me.LSui2_17.Location = New System.Drawing.Point(48, 64)
        Me.LSui2_17.Size = New System.Drawing.Size(36, 16)
        Me.LSui2_17.Text = "m3～"
        Me.TBSui2_22.Location = New System.Drawing.Point(182, 62)
        Me.TBSui2_22.Size = New System.Drawing.Size(52, 19)
        Me.TBSui2_22.Text = ""
        Me.TBSui2_20.Location = New System.Drawing.Point(2, 62)
        Me.TBSui2_20.ReadOnly = True
        Me.TBSui2_20.Size = New System.Drawing.Size(44, 19)
        Me.TBSui2_20.Text = ""
        Me.LSui2_16.Location = New System.Drawing.Point(134, 44)
        Me.LSui2_16.Size = New System.Drawing.Size(46, 16)
        Me.LSui2_16.Text = "m3まで"
        Me.TBSui2_18.Location = New System.Drawing.Point(86, 42)
        Me.TBSui2_18.Size = New System.Drawing.Size(44, 19)
        Me.TBSui2_18.Text = ""
        Me.LSui2_15.Location = New System.Drawing.Point(48, 44)
        Me.LSui2_15.Size = New System.Drawing.Size(36, 16)
        Me.LSui2_15.Text = "m3～"
        Me.TBSui2_19.Location = New System.Drawing.Point(182, 42)
        Me.TBSui2_19.Size = New System.Drawing.Size(52, 19)
        Me.TBSui2_19.Text = ""
        Me.TBSui2_17.Location = New System.Drawing.Point(2, 42)
        Me.TBSui2_17.ReadOnly = True
        Me.TBSui2_17.Size = New System.Drawing.Size(44, 19)
        Me.TBSui2_17.Text = ""
        Me.LSui2_14.Location = New System.Drawing.Point(134, 24)
        Me.LSui2_14.Size = New System.Drawing.Size(46, 16)
        Me.LSui2_14.Text = "m3まで"
        Me.TBSui2_15.Location = New System.Drawing.Point(86, 22)
        Me.TBSui2_15.Size = New System.Drawing.Size(44, 19)
        Me.TBSui2_15.Text = ""
        Me.LSui2_12.Location = New System.Drawing.Point(134, 4)
        Me.LSui2_12.Size = New System.Drawing.Size(46, 16)
        Me.LSui2_12.Text = "m3まで"
        Me.LSui2_11.Location = New System.Drawing.Point(48, 4)
        Me.LSui2_11.Size = New System.Drawing.Size(36, 16)
        Me.LSui2_11.Text = "m3～"
        Me.LSui2_13.Location = New System.Drawing.Point(48, 24)
        Me.LSui2_13.Size = New System.Drawing.Size(36, 16)
        Me.LSui2_13.Text = "m3～"
        Me.TBSui2_16.Location = New System.Drawing.Point(182, 22)
        Me.TBSui2_16.Size = New System.Drawing.Size(52, 19)
        Me.TBSui2_16.Text = ""
        Me.TBSui2_13.Location = New System.Drawing.Point(182, 2)
        Me.TBSui2_13.Size = New System.Drawing.Size(52, 19)
        Me.TBSui2_13.Text = ""
        Me.TBSui2_12.Location = New System.Drawing.Point(86, 2)
        Me.TBSui2_12.Size = New System.Drawing.Size(44, 19)
        Me.TBSui2_12.Text = ""
        Me.TBSui2_14.Location = New System.Drawing.Point(2, 22)
        Me.TBSui2_14.ReadOnly = True
        Me.TBSui2_14.Size = New System.Drawing.Size(44, 19)
        Me.TBSui2_14.Text = ""
        Me.TBSui2_11.Location = New System.Drawing.Point(2, 2)
        Me.TBSui2_11.ReadOnly = True
        Me.TBSui2_11.Size = New System.Drawing.Size(44, 19)
        Me.TBSui2_11.Text = ""
        Me.PSui2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PSui2_2.Controls.Add(Me.LSui2_38)
        Me.PSui2_2.Controls.Add(Me.TBSui2_41)
        Me.PSui2_2.Controls.Add(Me.LSui2_37)
        Me.PSui2_2.Controls.Add(Me.TBSui2_42)
        Me.PSui2_2.Controls.Add(Me.TBSui2_40)
        Me.PSui2_2.Controls.Add(Me.LSui2_36)
        Me.PSui2_2.Controls.Add(Me.TBSui2_38)
        Me.PSui2_2.Controls.Add(Me.LSui2_35)
        Me.PSui2_2.Controls.Add(Me.TBSui2_39)
        Me.PSui2_2.Controls.Add(Me.TBSui2_37)
        Me.PSui2_2.Controls.Add(Me.LSui2_34)
        Me.PSui2_2.Controls.Add(Me.TBSui2_35)
        Me.PSui2_2.Controls.Add(Me.LSui2_32)
        Me.PSui2_2.Controls.Add(Me.LSui2_31)
        Me.PSui2_2.Controls.Add(Me.LSui2_33)
        Me.PSui2_2.Controls.Add(Me.TBSui2_36)
        Me.PSui2_2.Controls.Add(Me.TBSui2_33)
        Me.PSui2_2.Controls.Add(Me.TBSui2_32)
        Me.PSui2_2.Controls.Add(Me.TBSui2_34)
        Me.PSui2_2.Controls.Add(Me.TBSui2_31)
        Me.PSui2_2.Location = New System.Drawing.Point(2, 108)
        Me.PSui2_2.Size = New System.Drawing.Size(236, 84)
        Me.LSui2_38.Location = New System.Drawing.Point(134, 64)
        Me.LSui2_38.Size = New System.Drawing.Size(46, 16)
        Me.LSui2_38.Text = "m3まで"
        Me.TBSui2_41.Location = New System.Drawing.Point(86, 62)
        Me.TBSui2_41.Size = New System.Drawing.Size(44, 19)
        Me.TBSui2_41.Text = ""
        Me.LSui2_37.Location = New System.Drawing.Point(48, 64)
        Me.LSui2_37.Size = New System.Drawing.Size(36, 16)
        Me.LSui2_37.Text = "m3～"
        Me.TBSui2_42.Location = New System.Drawing.Point(182, 62)
        Me.TBSui2_42.Size = New System.Drawing.Size(52, 19)
        Me.TBSui2_42.Text = ""
        Me.TBSui2_40.Location = New System.Drawing.Point(2, 62)
        Me.TBSui2_40.ReadOnly = True
        Me.TBSui2_40.Size = New System.Drawing.Size(44, 19)
        Me.TBSui2_40.Text = ""
        Me.LSui2_36.Location = New System.Drawing.Point(134, 44)
        Me.LSui2_36.Size = New System.Drawing.Size(46, 16)
        Me.LSui2_36.Text = "m3まで"
        Me.TBSui2_38.Location = New System.Drawing.Point(86, 42)
        Me.TBSui2_38.Size = New System.Drawing.Size(44, 19)
        Me.TBSui2_38.Text = ""
        Me.LSui2_35.Location = New System.Drawing.Point(48, 44)
        Me.LSui2_35.Size = New System.Drawing.Size(36, 16)
        Me.LSui2_35.Text = "m3～"
        Me.TBSui2_39.Location = New System.Drawing.Point(182, 42)
        Me.TBSui2_39.Size = New System.Drawing.Size(52, 19)
        Me.TBSui2_39.Text = ""
        Me.TBSui2_37.Location = New System.Drawing.Point(2, 42)
        Me.TBSui2_37.ReadOnly = True
        Me.TBSui2_37.Size = New System.Drawing.Size(44, 19)
        Me.TBSui2_37.Text = ""
        Me.LSui2_34.Location = New System.Drawing.Point(134, 24)
        Me.LSui2_34.Size = New System.Drawing.Size(46, 16)
        Me.LSui2_34.Text = "m3まで"
        Me.TBSui2_35.Location = New System.Drawing.Point(86, 22)
        Me.TBSui2_35.Size = New System.Drawing.Size(44, 19)
        Me.TBSui2_35.Text = ""
        Me.LSui2_32.Location = New System.Drawing.Point(134, 4)
        Me.LSui2_32.Size = New System.Drawing.Size(46, 16)
        Me.LSui2_32.Text = "m3まで"
        Me.LSui2_31.Location = New System.Drawing.Point(48, 4)
        Me.LSui2_31.Size = New System.Drawing.Size(36, 16)
        Me.LSui2_31.Text = "m3～"
        Me.LSui2_33.Location = New System.Drawing.Point(48, 24)
        Me.LSui2_33.Size = New System.Drawing.Size(36, 16)
        Me.LSui2_33.Text = "m3～"
        Me.TBSui2_36.Location = New System.Drawing.Point(182, 22)
        Me.TBSui2_36.Size = New System.Drawing.Size(52, 19)
        Me.TBSui2_36.Text = ""
        Me.TBSui2_33.Location = New System.Drawing.Point(182, 2)
        Me.TBSui2_33.Size = New System.Drawing.Size(52, 19)
        Me.TBSui2_33.Text = ""
        Me.TBSui2_32.Location = New System.Drawing.Point(86, 2)
        Me.TBSui2_32.Size = New System.Drawing.Size(44, 19)
        Me.TBSui2_32.Text = ""
        Me.TBSui2_34.Location = New System.Drawing.Point(2, 22)
        Me.TBSui2_34.ReadOnly = True
        Me.TBSui2_34.Size = New System.Drawing.Size(44, 19)
        Me.TBSui2_34.Text = ""
        Me.TBSui2_31.Location = New System.Drawing.Point(2, 2)
        Me.TBSui2_31.ReadOnly = True
        Me.TBSui2_31.Size = New System.Drawing.Size(44, 19)
        Me.TBSui2_31.Text = ""
        Me.TPKouKir.Controls.Add(Me.LKouKir1)
        Me.TPKouKir.Controls.Add(Me.BKouKir1)
        Me.TPKouKir.Controls.Add(Me.TBKouKir1)
        Me.TPKouKir.Controls.Add(Me.LKouKir2)
        Me.TPKouKir.Controls.Add(Me.DGKouKir)
        Me.TPKouKir.Location = New System.Drawing.Point(4, 4)
        Me.TPKouKir.Size = New System.Drawing.Size(240, 245)
        Me.TPKouKir.Text = "光熱費記録"
        Me.LKouKir1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LKouKir1.ForeColor = System.Drawing.Color.Green
        Me.LKouKir1.Location = New System.Drawing.Point(2, 2)
        Me.LKouKir1.Size = New System.Drawing.Size(42, 20)
        Me.LKouKir1.Text = "記録"
        Me.BKouKir1.Location = New System.Drawing.Point(194, 2)
        Me.BKouKir1.Size = New System.Drawing.Size(44, 20)
        Me.BKouKir1.Text = "書込"
        Me.TBKouKir1.Location = New System.Drawing.Point(148, 2)
        Me.TBKouKir1.Size = New System.Drawing.Size(44, 19)
        Me.TBKouKir1.Text = ""
        Me.LKouKir2.Location = New System.Drawing.Point(46, 4)
        Me.LKouKir2.Size = New System.Drawing.Size(102, 18)
        Me.DGKouKir.Location = New System.Drawing.Point(2, 24)
        Me.DGKouKir.Size = New System.Drawing.Size(236, 218)
        Me.TPPen.Controls.Add(Me.Label2)
        Me.TPPen.Controls.Add(Me.Label1)
        Me.TPPen.Controls.Add(Me.pDrawWindow)
        Me.TPPen.Controls.Add(Me.pGreen)
        Me.TPPen.Controls.Add(Me.pBlue)
        Me.TPPen.Controls.Add(Me.pBrown)
        Me.TPPen.Controls.Add(Me.pPurple)
        Me.TPPen.Controls.Add(Me.pYellow)
        Me.TPPen.Controls.Add(Me.pRed)
        Me.TPPen.Controls.Add(Me.bClear)
        Me.TPPen.Controls.Add(Me.pBlack)
        Me.TPPen.Location = New System.Drawing.Point(4, 4)
        Me.TPPen.Size = New System.Drawing.Size(240, 245)
        Me.TPPen.Text = "ペンメモ"
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(68, 2)
        Me.Label2.Size = New System.Drawing.Size(128, 12)
        Me.Label2.Text = "保存はできません"
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Purple
        Me.Label1.Location = New System.Drawing.Point(2, 2)
        Me.Label1.Size = New System.Drawing.Size(64, 20)
        Me.Label1.Text = "ペンメモ"
        Me.pDrawWindow.Location = New System.Drawing.Point(2, 28)
        Me.pDrawWindow.Size = New System.Drawing.Size(236, 214)
        Me.pGreen.BackColor = System.Drawing.Color.Green
        Me.pGreen.Location = New System.Drawing.Point(144, 16)
        Me.pGreen.Size = New System.Drawing.Size(14, 10)
        Me.pBlue.BackColor = System.Drawing.Color.Blue
        Me.pBlue.Location = New System.Drawing.Point(162, 16)
        Me.pBlue.Size = New System.Drawing.Size(14, 10)
        Me.pBrown.BackColor = System.Drawing.Color.Brown
        Me.pBrown.Location = New System.Drawing.Point(108, 16)
        Me.pBrown.Size = New System.Drawing.Size(14, 10)
        Me.pPurple.BackColor = System.Drawing.Color.Purple
        Me.pPurple.Location = New System.Drawing.Point(180, 16)
        Me.pPurple.Size = New System.Drawing.Size(14, 10)
        Me.pYellow.BackColor = System.Drawing.Color.Yellow
        Me.pYellow.Location = New System.Drawing.Point(126, 16)
        Me.pYellow.Size = New System.Drawing.Size(14, 10)
        Me.pRed.BackColor = System.Drawing.Color.Red
        Me.pRed.Location = New System.Drawing.Point(90, 16)
        Me.pRed.Size = New System.Drawing.Size(14, 10)
        Me.bClear.Location = New System.Drawing.Point(198, 4)
        Me.bClear.Size = New System.Drawing.Size(40, 24)
        Me.bClear.Text = "消去"
        Me.pBlack.BackColor = System.Drawing.Color.Black
        Me.pBlack.Location = New System.Drawing.Point(68, 14)
        Me.pBlack.Size = New System.Drawing.Size(18, 14)
        Me.TPSet.Controls.Add(Me.LabelSyoki5)
        Me.TPSet.Controls.Add(Me.PanelSyoki3)
        Me.TPSet.Controls.Add(Me.PanelSyoki2)
        Me.TPSet.Controls.Add(Me.LabelSyoki4)
        Me.TPSet.Controls.Add(Me.LabelSyoki3)
        Me.TPSet.Controls.Add(Me.PanelSyoki1)
        Me.TPSet.Controls.Add(Me.LabelSyoki2)
        Me.TPSet.Controls.Add(Me.LabelSyoki1)
        Me.TPSet.Location = New System.Drawing.Point(4, 4)
        Me.TPSet.Size = New System.Drawing.Size(240, 245)
        Me.TPSet.Text = "設定"
        Me.LabelSyoki5.Enabled = False
        Me.LabelSyoki5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelSyoki5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSyoki5.Location = New System.Drawing.Point(6, 108)
        Me.LabelSyoki5.Size = New System.Drawing.Size(54, 14)
        Me.LabelSyoki5.Text = "終了時"
        Me.PanelSyoki3.BackColor = System.Drawing.Color.LemonChiffon
        Me.PanelSyoki3.Controls.Add(Me.RadioButtonSyoki34)
        Me.PanelSyoki3.Controls.Add(Me.RadioButtonSyoki37)
        Me.PanelSyoki3.Controls.Add(Me.RadioButtonSyoki39)
        Me.PanelSyoki3.Controls.Add(Me.RadioButtonSyoki38)
        Me.PanelSyoki3.Controls.Add(Me.RadioButtonSyoki36)
        Me.PanelSyoki3.Controls.Add(Me.RadioButtonSyoki35)
        Me.PanelSyoki3.Controls.Add(Me.RadioButtonSyoki31)
        Me.PanelSyoki3.Controls.Add(Me.RadioButtonSyoki33)
        Me.PanelSyoki3.Controls.Add(Me.RadioButtonSyoki32)
        Me.PanelSyoki3.Enabled = False
        Me.PanelSyoki3.Location = New System.Drawing.Point(4, 124)
        Me.PanelSyoki3.Size = New System.Drawing.Size(232, 58)
        Me.RadioButtonSyoki34.Location = New System.Drawing.Point(4, 20)
        Me.RadioButtonSyoki34.Size = New System.Drawing.Size(66, 16)
        Me.RadioButtonSyoki34.Text = "かな記"
        Me.RadioButtonSyoki37.Location = New System.Drawing.Point(4, 38)
        Me.RadioButtonSyoki37.Size = New System.Drawing.Size(66, 16)
        Me.RadioButtonSyoki37.Text = "ローマ記"
        Me.RadioButtonSyoki39.Location = New System.Drawing.Point(150, 38)
        Me.RadioButtonSyoki39.Size = New System.Drawing.Size(80, 16)
        Me.RadioButtonSyoki39.Text = "手書入力"
        Me.RadioButtonSyoki38.Location = New System.Drawing.Point(72, 38)
        Me.RadioButtonSyoki38.Size = New System.Drawing.Size(76, 16)
        Me.RadioButtonSyoki38.Text = "手書検索"
        Me.RadioButtonSyoki36.Location = New System.Drawing.Point(150, 20)
        Me.RadioButtonSyoki36.Size = New System.Drawing.Size(80, 16)
        Me.RadioButtonSyoki36.Text = "ローマ無変"
        Me.RadioButtonSyoki35.Location = New System.Drawing.Point(72, 20)
        Me.RadioButtonSyoki35.Size = New System.Drawing.Size(76, 16)
        Me.RadioButtonSyoki35.Text = "ローマ変"
        Me.RadioButtonSyoki31.Location = New System.Drawing.Point(4, 2)
        Me.RadioButtonSyoki31.Size = New System.Drawing.Size(66, 16)
        Me.RadioButtonSyoki31.Text = "終なし"
        Me.RadioButtonSyoki33.Location = New System.Drawing.Point(150, 2)
        Me.RadioButtonSyoki33.Size = New System.Drawing.Size(80, 16)
        Me.RadioButtonSyoki33.Text = "かな無変"
        Me.RadioButtonSyoki32.Location = New System.Drawing.Point(72, 2)
        Me.RadioButtonSyoki32.Size = New System.Drawing.Size(76, 16)
        Me.RadioButtonSyoki32.Text = "かな変"
        Me.PanelSyoki2.BackColor = System.Drawing.Color.LemonChiffon
        Me.PanelSyoki2.Controls.Add(Me.RadioButtonSyoki11)
        Me.PanelSyoki2.Controls.Add(Me.RadioButtonSyoki13)
        Me.PanelSyoki2.Controls.Add(Me.RadioButtonSyoki12)
        Me.PanelSyoki2.Enabled = False
        Me.PanelSyoki2.Location = New System.Drawing.Point(4, 84)
        Me.PanelSyoki2.Size = New System.Drawing.Size(232, 20)
        Me.RadioButtonSyoki11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonSyoki11.Location = New System.Drawing.Point(4, 2)
        Me.RadioButtonSyoki11.Size = New System.Drawing.Size(56, 16)
        Me.RadioButtonSyoki11.Text = "数なし"
        Me.RadioButtonSyoki13.Location = New System.Drawing.Point(136, 2)
        Me.RadioButtonSyoki13.Size = New System.Drawing.Size(94, 16)
        Me.RadioButtonSyoki13.Text = "ローマ字記号"
        Me.RadioButtonSyoki12.Location = New System.Drawing.Point(62, 2)
        Me.RadioButtonSyoki12.Size = New System.Drawing.Size(72, 16)
        Me.RadioButtonSyoki12.Text = "かな記号"
        Me.LabelSyoki4.Enabled = False
        Me.LabelSyoki4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelSyoki4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSyoki4.Location = New System.Drawing.Point(6, 68)
        Me.LabelSyoki4.Size = New System.Drawing.Size(66, 14)
        Me.LabelSyoki4.Text = "数値入力"
        Me.LabelSyoki3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelSyoki3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSyoki3.Location = New System.Drawing.Point(4, 28)
        Me.LabelSyoki3.Size = New System.Drawing.Size(70, 14)
        Me.LabelSyoki3.Text = "起動ページ"
        Me.PanelSyoki1.BackColor = System.Drawing.Color.Bisque
        Me.PanelSyoki1.Controls.Add(Me.RadioButtonSyoki4)
        Me.PanelSyoki1.Controls.Add(Me.RadioButtonSyoki3)
        Me.PanelSyoki1.Controls.Add(Me.RadioButtonSyoki2)
        Me.PanelSyoki1.Controls.Add(Me.RadioButtonSyoki1)
        Me.PanelSyoki1.Location = New System.Drawing.Point(4, 44)
        Me.PanelSyoki1.Size = New System.Drawing.Size(232, 20)
        Me.RadioButtonSyoki4.Location = New System.Drawing.Point(180, 2)
        Me.RadioButtonSyoki4.Size = New System.Drawing.Size(48, 16)
        Me.RadioButtonSyoki4.Text = "水道"
        Me.RadioButtonSyoki3.Location = New System.Drawing.Point(132, 2)
        Me.RadioButtonSyoki3.Size = New System.Drawing.Size(44, 16)
        Me.RadioButtonSyoki3.Text = "ガス"
        Me.RadioButtonSyoki2.Location = New System.Drawing.Point(78, 2)
        Me.RadioButtonSyoki2.Size = New System.Drawing.Size(50, 16)
        Me.RadioButtonSyoki2.Text = "電気"
        Me.RadioButtonSyoki1.Location = New System.Drawing.Point(4, 2)
        Me.RadioButtonSyoki1.Size = New System.Drawing.Size(70, 16)
        Me.RadioButtonSyoki1.Text = "均等払い"
        Me.LabelSyoki2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelSyoki2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LabelSyoki2.Location = New System.Drawing.Point(62, 4)
        Me.LabelSyoki2.Size = New System.Drawing.Size(176, 12)
        Me.LabelSyoki2.Text = "入力の設定は、動作に不安あり"
        Me.LabelSyoki1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelSyoki1.ForeColor = System.Drawing.Color.DimGray
        Me.LabelSyoki1.Location = New System.Drawing.Point(2, 4)
        Me.LabelSyoki1.Size = New System.Drawing.Size(58, 20)
        Me.LabelSyoki1.Text = "設定①"
        Me.TPSou.Controls.Add(Me.TextBoxSou)
        Me.TPSou.Location = New System.Drawing.Point(4, 4)
        Me.TPSou.Size = New System.Drawing.Size(240, 245)
        Me.TPSou.Text = "操作"
        Me.TextBoxSou.Location = New System.Drawing.Point(2, 2)
        Me.TextBoxSou.Multiline = True
        Me.TextBoxSou.ReadOnly = True
        Me.TextBoxSou.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxSou.Size = New System.Drawing.Size(236, 242)
        Me.TextBoxSou.Text = "操作案内と注意事項" & ChrW(13) & ChrW(10) & _
            "全体のこと、" & ChrW(13) & ChrW(10) & _
            "①プログラムの開始時に、均等払い光熱費の読込（KinKou3.xml）と光熱費記録の読込(KinKou3Kou.csv)を行う。" & ChrW(13) & ChrW(10) & _
            "②ファイルより、データの読込／保存が可能（均等払い光熱費の読込／保存は、光熱費記録以外のデータ）" & ChrW(13) & ChrW(10) & _
            "③均等払いの追加保存は、表計算ソフトでの編集用。" & ChrW(13) & ChrW(10) & _
            "④各料金の設定項目は、画面の都合上、最小限度です（水道料金は複雑なので水道料金②を用意しました）" & ChrW(13) & ChrW(10) & _
            "⑤各設定項目は、サンプルデータを削除して、ご自身の契約条件（契約アンペアや水道の口径など）の値を入力してください。" & ChrW(13) & ChrW(10) & _
            "⑥ねずみ色の項目は入力できません（ReadOnly）" & ChrW(13) & ChrW(10) & _
            "⑦リストは、換算時の計算リストや説明を広げて表示し元に戻す。" & ChrW(13) & ChrW(10) & _
            ChrW(13) & ChrW(10) & _
            "均等払いローンは、" & ChrW(13) & ChrW(10) & _
            "①借入金額／年率／返済回数（まで必須）／ボーナス月（任意）を入力。" & ChrW(13) & ChrW(10) & _
            "②注意）初めの月の金額は、若干誤差がありました。参考程度にしてください。" & ChrW(13) & ChrW(10) & _
            "③月初め/月末は、支払期日（分からなければ月末）です。" & ChrW(13) & ChrW(10) & _
            "④均等金額以外の計算結果は、小数点以下は切り捨て。" & ChrW(13) & ChrW(10) & _
            "⑤ファイルより、均等払いの追加保存(KinKou3Kin.csv)が可能で表計算用にcsv形式で保存。" & ChrW(13) & ChrW(10) & _
            ChrW(13) & ChrW(10) & _
            "電気料金は、" & ChrW(13) & ChrW(10) & _
            "①使用量または、料金を入力。換算はカーソル位置が基準。" & ChrW(13) & ChrW(10) & _
            "②指数は、当指数－前指数が使用量。" & ChrW(13) & ChrW(10) & _
            "③換算は、電気データの各電力会社も計算され料金を表示します。" & ChrW(13) & ChrW(10) & _
            "④画面下の設定項目へ、電力会社の数値（税込）を入力し、電気データの更新をクリックすると「使用しない」の項目へ転記。" & ChrW(13) & ChrW(10) & _
            ChrW(13) & ChrW(10) & _
            "電気データは、" & ChrW(13) & ChrW(10) & _
            "①「使用しない」が、電気料金で使う標準のデータ。" & ChrW(13) & ChrW(10) & _
            "②北海道電力～沖縄電力のデータ（税込）は、2008年11月3日にHPで確認したサンプルデータ（約10Aを基準）で不定期ですが更新を予定。" & ChrW(13) & ChrW(10) & _
            "③使用したい電力をクリックすると、その設定値を電気料金の設定項目へ転記。また、電気データの更新をクリックすると、電気料金の設定項目を電気データの電力の設定値へ転記。" & ChrW(13) & ChrW(10) & _
            ChrW(13) & ChrW(10) & _
            "電気料・Co2は、" & ChrW(13) & ChrW(10) & _
            "①私の作成したポエコ（PoECO)の電気料・Co2ページを均等払い・光熱費でも使用したいためコピーしたもの。" & ChrW(13) & ChrW(10) & _
            ChrW(13) & ChrW(10) & _
            "ガス料金は、" & ChrW(13) & ChrW(10) & _
            "①使用量または、料金を入力。換算はカーソル位置が基準。" & ChrW(13) & ChrW(10) & _
            "②指数は、当指数－前指数が使用量。" & ChrW(13) & ChrW(10) & _
            "③画面下の設定項目へ、ガス会社の数値（税込）を入力。" & ChrW(13) & ChrW(10) & _
            ChrW(13) & ChrW(10) & _
            "水道料金は、" & ChrW(13) & ChrW(10) & _
            "①使用量を入力（料金からの逆算はできません）" & ChrW(13) & ChrW(10) & _
            "②指数は、当指数－前指数が使用量。" & ChrW(13) & ChrW(10) & _
            "③画面下の設定項目と水道料金②へ、水道局の数値（税別）を入力。" & ChrW(13) & ChrW(10) & _
            "④注意）税別の数値表示（HPで確認）が一般的のようですの設定値は税別（電気とガス料金は税込）" & ChrW(13) & ChrW(10) & _
            "⑤注意）料金は、上水道と下水道の２つを計算をするため、それぞれ小数点以下を切捨てしています（電気とガスは切捨てません）" & ChrW(13) & ChrW(10) & _
            ChrW(13) & ChrW(10) & _
            "水道料金②は、" & ChrW(13) & ChrW(10) & _
            "①水道料金の設定項目のつづきです。" & ChrW(13) & ChrW(10) & _
            "②その他の料金①②は、各水道局の固有の料金が発生する場合に使用。" & ChrW(13) & ChrW(10) & _
            ChrW(13) & ChrW(10) & _
            "光熱費記録は、" & ChrW(13) & ChrW(10) & _
            "①入力したい年月のセルをクリックし、画面上の入力ボックスへ値を入力し、書込をクリック。" & ChrW(13) & ChrW(10) & _
            "②入力内容は、使用量や金額など、ご自身で集計したい値を入力。。" & ChrW(13) & ChrW(10) & _
            "③ファイルより、光熱費記録の読込／保存が可能で表計算用にcsv形式で保存。" & ChrW(13) & ChrW(10) & _
            "④注意)csvファイルは、文字列は[Ｕｎｉｃｏｄｅ]ユニコード、区切り記号は[，]カンマ。" & ChrW(13) & ChrW(10) & _
            "⑤注意)私の持っている表計算ソフトで、保存時に[""]ダブルコーテーションが入るものや、区切り記号がタブに変更されるものがありました。" & ChrW(13) & ChrW(10) & _
            "⑥注意)[""]ダブルコーテーションは、削除して読込みますので問題なしです。" & ChrW(13) & ChrW(10) & _
            "⑦注意)タブは、その数により読込み時エラーになるので、エラーを無視して読込むようにプログラムしています。" & ChrW(13) & ChrW(10) & _
            "⑧私は、ＯｐｅｎＯｆｆｉｃｅのＣａｌｃを使用しているのですが、保存時にフィルタ設定を編集すると区切り記号を変更できます（文字列はＵｎｉｃｏｄｅ）" & ChrW(13) & ChrW(10) & _
            ChrW(13) & ChrW(10) & _
            "ペンメモは、" & ChrW(13) & ChrW(10) & _
            "①フリーハンド（ペン／マウス）でメモ書きができます。" & ChrW(13) & ChrW(10) & _
            "②保存はできません。" & ChrW(13) & ChrW(10) & _
            ChrW(13) & ChrW(10) & _
            ChrW(13) & ChrW(10) & _
            "PocketPC版の場合" & ChrW(13) & ChrW(10) & _
            "①設定で、起動ページと入力モードの設定が可能。入力モードの動作がおかしい場合は、なしを選択してください。" & ChrW(13) & ChrW(10) & _
            "②入力項目をクリックするとInputPanelを表示。それ以外をクリックするとInputPanelは閉じる。ダブルクリックすると入力値を全選択する。" & ChrW(13) & ChrW(10) & _
            "③注意)PocketPCにより表示範囲に差があり、文字列の一部が欠けたり、リストボックスの表示行数が変わる場合がある。" & ChrW(13) & ChrW(10) & _
            "④横画面は、サポートしていません。" & ChrW(13) & ChrW(10) & _
            ChrW(13) & ChrW(10) & _
            "PocketPC & Windows 共通版の場合" & ChrW(13) & ChrW(10) & _
            "①設定で、起動ページの設定が可能。" & ChrW(13) & ChrW(10) & _
            "②横画面は、サポートしていません。" & ChrW(13) & ChrW(10) & _
            ChrW(13) & ChrW(10) & _
            ChrW(13) & ChrW(10) & _
            "私の使い方" & ChrW(13) & ChrW(10) & _
            "均等払いローンは、" & ChrW(13) & ChrW(10) & _
            "①いくつかのパターンをファイルの均等払いの追加保存で保存し、後で表計算ソフトで見て判断する。" & ChrW(13) & ChrW(10) & _
            ChrW(13) & ChrW(10) & _
            "電気料金／電気データは、" & ChrW(13) & ChrW(10) & _
            "①電力会社のホームページで契約の料金表を転記し計算する。" & ChrW(13) & ChrW(10) & _
            "②電気データの電力会社を選択して、契約の料金表に訂正し計算する。" & ChrW(13) & ChrW(10) & _
            "③注意）電気データが保存されるで、設定を変更した場合は、電気データの更新が必要。" & ChrW(13) & ChrW(10) & _
            ChrW(13) & ChrW(10) & _
            "ガス料金は、" & ChrW(13) & ChrW(10) & _
            "①設定項目が３つなので、毎月の使用量の上下３つを設定項目に記入して使う。" & ChrW(13) & ChrW(10) & _
            "②（社）日本ガス協会　http://www.gas.or.jp/area.html　ガス会社は、思ったよりたくさんありました。" & ChrW(13) & ChrW(10) & _
            ChrW(13) & ChrW(10) & _
            "水道料金は、" & ChrW(13) & ChrW(10) & _
            "①上下水道の設定項目があまったら使用量の最後を99999（大きな数値）にし、後は0を入力する。" & ChrW(13) & ChrW(10) & _
            "②各水道局により、設定項目がまちまちなので、特別の料金が必要な場合は、その他の料金①②を使用する。" & ChrW(13) & ChrW(10) & _
            "③大阪市水道局のリンク　http://www.city.osaka.jp/suido/link/　水道料金は、地域より料金差が大きかった。" & ChrW(13) & ChrW(10) & _
            ChrW(13) & ChrW(10) & _
            "光熱費記録は、" & ChrW(13) & ChrW(10) & _
            "①光熱費記録は、母艦の表計算ソフトで使用量を入力しPocketPCへコピーして使う。" & ChrW(13) & ChrW(10) & _
            ChrW(13) & ChrW(10) & _
            "ペンメモは、" & ChrW(13) & ChrW(10) & _
            "①メータの数値をフリーハンドで書きとめ、後で正式に入力する。" & ChrW(13) & ChrW(10) & _
            "②保存ができないので、画面キャプチャソフトを使う。"
        Me.TPTyo.Controls.Add(Me.TextBoxTyo)
        Me.TPTyo.Location = New System.Drawing.Point(4, 4)
        Me.TPTyo.Size = New System.Drawing.Size(240, 245)
        Me.TPTyo.Text = "著作権"
        'FormKintoBarai
        Me.ClientSize = New System.Drawing.Size(248, 270)
        Me.Controls.Add(Me.TabControlKinKou)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu
        Me.MinimizeBox = False
        Me.Text = "均等払い・光熱費 v3.6.1 cf1f1"

    End Sub

#End Region

End Class
