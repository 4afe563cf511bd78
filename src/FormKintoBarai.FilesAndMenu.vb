Option Strict Off
Option Explicit On 

Imports System.Text
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Xml


Partial Public Class FormKintoBarai
    Inherits System.Windows.Forms.Form

    '均等払い光熱費の読込 KinKou3.xml
    Private Sub KinKouYomikomi()
        ' ファイルが無い時は、メッセージを出さずに画面をそのままにする
        On Error Resume Next
        ' When the file is missing or unreadable, Load fails and each later statement that throws
        ' is skipped, so the controls keep their current values. The last two statements still
        ' run, so the handler re-applies whichever preset is checked.
        Dim XmlDoc As New System.Xml.XmlDocument
        Dim STZ() As String
        Dim i As Integer

        XmlDoc.Load(FullFileName(0))
        ' 設定 holds the four SyoSet values separated by ";". A field that CInt cannot convert
        ' throws and is skipped, so that SyoSet slot keeps its previous value while the loop goes
        ' on to the next one.
        STZ = Split(XmlDoc.DocumentElement("設定").InnerText, ";")
        For i = 0 To 3
            SyoSet(i) = CInt(STZ(i))
        Next
        '起動ページ
        RadioButtonSyoki1.Checked = (STZ(0) = "0")
        ' The start page values 0, 1, 4 and 5 are the ones RadioButtonSyoki_GotFocus writes into
        ' SyoSet(0). Any other value leaves all four of these buttons unchecked.
        RadioButtonSyoki2.Checked = (STZ(0) = "1")
        RadioButtonSyoki3.Checked = (STZ(0) = "4")
        RadioButtonSyoki4.Checked = (STZ(0) = "5")

        ' Each field lands in the control at the same position, so this control list must match
        ' the field order KinKouHozon writes for 均等払い. RBKin1 becomes checked only when its field
        ' is the text True.
        KinKouYomikomiSet(XmlDoc.DocumentElement("均等払い").InnerText, _
            TBKin11, TBKin12, TBKin13, RBKin1, TBKin21, TBKin22, TBKin23, TBKin31, TBKin32)
        ' RBKin2 is not stored in the file. Its state is always taken as the opposite of RBKin1.
        RBKin2.Checked = Not RBKin1.Checked
        ' 電気は、指数の後の残り全部が TBDenDat1 の文字列
        KinKouYomikomiSet(XmlDoc.DocumentElement("電気").InnerText, TBDen11, TBDen12, TBDen13, TBDen14)
        ' The limit of 5 keeps everything after the fourth ";" as one piece, with its own
        ' semicolons. E.g. "1;2;3;4;True;a;b;" gives "True;a;b;". This works because the saved 電気
        ' element has no trailing ";" of its own.
        TBDenDat1.Text = Split(XmlDoc.DocumentElement("電気").InnerText, ";", 5)(4)
        ' The fourteen gas boxes are filled by position, in the same order KinKouHozon joins them.
        KinKouYomikomiSet(XmlDoc.DocumentElement("ガス").InnerText, _
            TBGas11, TBGas12, TBGas13, TBGas14, TBGas21, TBGas22, TBGas23, TBGas24, _
            TBGas26, TBGas27, TBGas28, TBGas30, TBGas31, TBGas32)
        ' There are 32 water fields. RBSui2_51 is the only radio in the list and takes True or
        ' False, and RBSui2_52 is set to its opposite on the next line.
        KinKouYomikomiSet(XmlDoc.DocumentElement("水道").InnerText, _
            TBSui11, TBSui12, TBSui13, TBSui14, TBSui21, TBSui22, TBSui24, TBSui25, _
            TBSui31, TBSui32, TBSui34, TBSui35, TBSui2_12, TBSui2_13, TBSui2_15, TBSui2_16, _
            TBSui2_18, TBSui2_19, TBSui2_21, TBSui2_22, TBSui2_32, TBSui2_33, TBSui2_35, TBSui2_36, _
            TBSui2_38, TBSui2_39, TBSui2_41, TBSui2_42, RBSui2_51, TBSui2_51, TBSui2_52, TBSui2_53)
        RBSui2_52.Checked = Not RBSui2_51.Checked
        ' Each preset element holds a whole preset string in the ten-field ";" form that
        ' BDenDat1_Click builds. It is copied as is and is only split when DenDatSet uses it.
        TBDenDat11.Text = XmlDoc.DocumentElement("北海道電力").InnerText
        TBDenDat12.Text = XmlDoc.DocumentElement("東北電力").InnerText
        TBDenDat13.Text = XmlDoc.DocumentElement("東京電力").InnerText
        TBDenDat14.Text = XmlDoc.DocumentElement("中部電力").InnerText
        TBDenDat15.Text = XmlDoc.DocumentElement("北陸電力").InnerText
        TBDenDat16.Text = XmlDoc.DocumentElement("関西電力").InnerText
        TBDenDat17.Text = XmlDoc.DocumentElement("中国電力").InnerText
        TBDenDat18.Text = XmlDoc.DocumentElement("四国電力").InnerText
        TBDenDat19.Text = XmlDoc.DocumentElement("九州電力").InnerText
        TBDenDat20.Text = XmlDoc.DocumentElement("沖縄電力").InnerText
        ' 電力会社を選ぶ間は RBDenDat_CheckedChanged を止める
        DenDatFg = 0
        ' Setting the radios one by one makes each checked one uncheck the others in its group, so
        ' the last one given True ends up checked. With DenDatFg at 0, none of these changes
        ' applies a preset.
        KinKouYomikomiSet(XmlDoc.DocumentElement("電力データ").InnerText, _
            RBDenDat1, RBDenDat11, RBDenDat12, RBDenDat13, RBDenDat14, RBDenDat15, _
            RBDenDat16, RBDenDat17, RBDenDat18, RBDenDat19, RBDenDat20)
        ' The eleven charge boxes of the presets page are read in the order they are saved.
        KinKouYomikomiSet(XmlDoc.DocumentElement("電力データ料金").InnerText, _
            TBDenDat2, TBDenDat21, TBDenDat22, TBDenDat23, TBDenDat24, TBDenDat25, _
            TBDenDat26, TBDenDat27, TBDenDat28, TBDenDat29, TBDenDat30)
        ' The eight CO2 boxes are read back in the order they are saved.
        KinKouYomikomiSet(XmlDoc.DocumentElement("電気料Co2").InnerText, _
            TBDenCo2_1, TBDenCo2_2, TBDenCo2_3, TBDenCo2_4, TBDenCo2_5, TBDenCo2_6, TBDenCo2_7, TBDenCo2_8)

        '選択中の電力会社の電気データを電気料金へ
        DenDatFg = 1
        ' The handler does not use sender or e, so Nothing is enough here. DenDatFg must be
        ' nonzero first, or the handler returns at once. The call copies the checked preset into
        ' the electricity boxes and sets DenDatFg to that preset's number.
        RBDenDat_CheckedChanged(Nothing, Nothing)
    End Sub

    ' ";"区切りの値を順に入れる（ラジオボタンは True/False）
    Private Sub KinKouYomikomiSet(ByVal s As String, ByVal ParamArray c() As Control)
        ' If the string has fewer fields than there are controls, STZ(i) throws at the first
        ' missing field. The controls before it are already set, and the caller's Resume Next
        ' skips the rest of this call. Fields beyond the control count are ignored.
        Dim STZ() As String = Split(s, ";")
        Dim i As Integer
        For i = 0 To UBound(c)
            If TypeOf c(i) Is RadioButton Then
                ' Only the exact text "True" checks a radio, and any other text unchecks it. This
                ' matches how a Boolean turns into the text True or False when it is joined with
                ' "&" on saving.
                CType(c(i), RadioButton).Checked = (STZ(i) = "True")
            Else
                c(i).Text = STZ(i)
            End If
        Next
    End Sub

    '均等払い光熱費の保存
    Private Sub KinKouHozon()
        ' The whole document is built as one string. Each STZ?(0) joins the text built so far with
        ' the next STZ?(1) segment, and that segment opens with the ";" and closing tag of the
        ' previous element.
        Dim XmlDoc As New System.Xml.XmlDocument
        'データ文字列作成
        Try
            Dim STZ0(16), STZ1(22), STZ2(22), STZ3(22) As String
            Dim STZ4(64), STZ5(28), STZ6(10), STZ7(18), STZ As String

            ' Each element holds its fields joined by ";", so a field is known only by its
            ' position. Adding, removing or reordering a box shifts every field after it in that
            ' element.
            STZ7(0) = "<?xml version='1.0' encoding='Shift_JIS'?><均等光熱>" & _
            "<設定>" & _
            SyoSet(0) & ";" & _
            SyoSet(1) & ";" & _
            SyoSet(2) & ";" & _
            SyoSet(3)
            ' Checked is written as the text True or False.
            STZ7(1) = ";" & _
            "</設定>" & _
            "<均等払い>" & _
            TBKin11.Text & ";" & _
            TBKin12.Text & ";" & _
            TBKin13.Text & ";" & _
            RBKin1.Checked & ";" & _
            TBKin21.Text & ";" & _
            TBKin22.Text & ";" & _
            TBKin23.Text & ";" & _
            TBKin31.Text & ";" & _
            TBKin32.Text
            ' The root element is 均等光熱, and the declaration names Shift_JIS. KinKouYomikomi reads
            ' each child by its element name.
            STZ6(0) = STZ7(0) & STZ7(1)
            STZ6(1) = ";" & _
            "</均等払い>" & _
            "<電気>" & _
            TBDen11.Text & ";" & _
            TBDen12.Text & ";" & _
            TBDen13.Text & ";" & _
            TBDen14.Text & ";" & _
            TBDenDat1.Text
            ' The 電気 element ends with the whole preset string from TBDenDat1. KinKouYomikomi
            ' recovers that string as everything after the fourth ";".
            STZ5(0) = STZ6(0) & STZ6(1)
            ' Unlike the other elements, 電気 has no ";" after its last field.
            STZ5(1) = "</電気>" & _
            "<ガス>" & _
            TBGas11.Text & ";" & _
            TBGas12.Text & ";" & _
            TBGas13.Text & ";" & _
            TBGas14.Text & ";" & _
            TBGas21.Text & ";" & _
            TBGas22.Text & ";" & _
            TBGas23.Text & ";" & _
            TBGas24.Text & ";" & _
            TBGas26.Text & ";" & _
            TBGas27.Text & ";" & _
            TBGas28.Text & ";" & _
            TBGas30.Text & ";" & _
            TBGas31.Text & ";" & _
            TBGas32.Text
            ' This gas field order must match the control list in KinKouYomikomi. TBGas25 and
            ' TBGas29 are not stored, because TBGas_Set_Out copies them from TBGas22 and TBGas26.
            STZ4(0) = STZ5(0) & STZ5(1)
            STZ4(1) = ";" & _
            "</ガス>" & _
            "<水道>" & _
            TBSui11.Text & ";" & _
            TBSui12.Text & ";" & _
            TBSui13.Text & ";" & _
            TBSui14.Text & ";" & _
            TBSui21.Text & ";" & _
            TBSui22.Text & ";" & _
            TBSui24.Text & ";" & _
            TBSui25.Text & ";" & _
            TBSui31.Text & ";" & _
            TBSui32.Text & ";" & _
            TBSui34.Text & ";" & _
            TBSui35.Text & ";" & _
            TBSui2_12.Text & ";" & _
            TBSui2_13.Text & ";" & _
            TBSui2_15.Text & ";" & _
            TBSui2_16.Text & ";" & _
            TBSui2_18.Text & ";" & _
            TBSui2_19.Text & ";" & _
            TBSui2_21.Text & ";" & _
            TBSui2_22.Text & ";" & _
            TBSui2_32.Text & ";" & _
            TBSui2_33.Text & ";" & _
            TBSui2_35.Text & ";" & _
            TBSui2_36.Text & ";" & _
            TBSui2_38.Text & ";" & _
            TBSui2_39.Text & ";" & _
            TBSui2_41.Text & ";" & _
            TBSui2_42.Text & ";" & _
            RBSui2_51.Checked & ";" & _
            TBSui2_51.Text & ";" & _
            TBSui2_52.Text & ";" & _
            TBSui2_53.Text
            ' This water field order must match the 32 controls passed to KinKouYomikomiSet.
            ' TBSui23, TBSui33 and the other start boxes are derived by TBSui_Set_Out and are not
            ' saved.
            STZ3(0) = STZ4(0) & STZ4(1)
            STZ3(1) = ";" & _
            "</水道>" & _
            "<北海道電力>" & TBDenDat11.Text & _
            "</北海道電力>" & _
            "<東北電力>" & TBDenDat12.Text & _
            "</東北電力>" & _
            "<東京電力>" & TBDenDat13.Text & _
            "</東京電力>" & _
            "<中部電力>" & TBDenDat14.Text & _
            "</中部電力>" & _
            "<北陸電力>" & TBDenDat15.Text & _
            "</北陸電力>" & _
            "<関西電力>" & TBDenDat16.Text & _
            "</関西電力>" & _
            "<中国電力>" & TBDenDat17.Text & _
            "</中国電力>" & _
            "<四国電力>" & TBDenDat18.Text & _
            "</四国電力>" & _
            "<九州電力>" & TBDenDat19.Text & _
            "</九州電力>" & _
            "<沖縄電力>" & TBDenDat20.Text
            ' Preset strings go into their elements unescaped. A box holding "<" or "&" makes the
            ' string not well-formed, so LoadXml throws before anything is saved.
            STZ2(0) = STZ3(0) & STZ3(1)
            ' Each preset radio is stored as True or False, in the same order KinKouYomikomi
            ' passes them back.
            STZ2(1) = _
            "</沖縄電力>" & _
            "<電力データ>" & _
            RBDenDat1.Checked & ";" & _
            RBDenDat11.Checked & ";" & _
            RBDenDat12.Checked & ";" & _
            RBDenDat13.Checked & ";" & _
            RBDenDat14.Checked & ";" & _
            RBDenDat15.Checked & ";" & _
            RBDenDat16.Checked & ";" & _
            RBDenDat17.Checked & ";" & _
            RBDenDat18.Checked & ";" & _
            RBDenDat19.Checked & ";" & _
            RBDenDat20.Checked
            STZ1(0) = STZ2(0) & STZ2(1)
            STZ1(1) = ";" & _
            "</電力データ>" & _
            "<電力データ料金>" & _
            TBDenDat2.Text & ";" & _
            TBDenDat21.Text & ";" & _
            TBDenDat22.Text & ";" & _
            TBDenDat23.Text & ";" & _
            TBDenDat24.Text & ";" & _
            TBDenDat25.Text & ";" & _
            TBDenDat26.Text & ";" & _
            TBDenDat27.Text & ";" & _
            TBDenDat28.Text & ";" & _
            TBDenDat29.Text & ";" & _
            TBDenDat30.Text
            STZ0(0) = STZ1(0) & STZ1(1)
            ' The eight CO2 boxes are written in the order KinKouYomikomi reads them.
            STZ0(1) = ";" & _
            "</電力データ料金>" & _
            "<電気料Co2>" & _
            TBDenCo2_1.Text & ";" & _
            TBDenCo2_2.Text & ";" & _
            TBDenCo2_3.Text & ";" & _
            TBDenCo2_4.Text & ";" & _
            TBDenCo2_5.Text & ";" & _
            TBDenCo2_6.Text & ";" & _
            TBDenCo2_7.Text & ";" & _
            TBDenCo2_8.Text
            STZ = STZ0(0) & STZ0(1)
            ' The string is parsed before saving. If it is not well-formed XML, LoadXml throws and
            ' the file on disk is left unchanged.
            XmlDoc.LoadXml(STZ & ";</電気料Co2></均等光熱>")
            ' Save writes with the encoding named in the declaration, which is Shift_JIS here.
            XmlDoc.Save(FullFileName(0))
        Catch ex As Exception
            ' This message also shows a failure from Save, for example a path that cannot be
            ' written.
            MsgBox(ex.Message)
        End Try
    End Sub

    '均等払いの追加保存 KinKou3Kin.csv
    Private Sub KinKouKinTuiHozon()
        Dim objsw As StreamWriter
        '書込み
        Try
            ' True appends one line per save instead of overwriting. The file is UTF-16.
            objsw = New StreamWriter(FullFileName(1), True, Encoding.Unicode)

            ' This writes nine quoted columns. The fifth is the text of the label LKin22, not an
            ' input box.
            objsw.WriteLine( _
                """" + TBKin11.Text + """" + "," + _
                """" + TBKin12.Text + """" + "," + _
                """" + TBKin13.Text + """" + "," + _
                """" + TBKin21.Text + """" + "," + _
                """" + LKin22.Text + """" + "," + _
                """" + TBKin22.Text + """" + "," + _
                """" + TBKin23.Text + """" + "," + _
                """" + TBKin31.Text + """" + "," + _
                """" + TBKin32.Text + """")

            ' Closing the writer flushes the buffered line to the file.
            objsw.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Display error message.
        End Try
    End Sub

    '光熱費記録読込み KinKou3Kou.csv
    Private Sub KinKouKouYomikomi()
        ' With Resume Next, a missing file or a short line raises no message. A field past the end
        ' of a row throws, is skipped, and leaves that cell as it was.
        On Error Resume Next
        ' The CSV has thirteen lines: the header written by KinKouKouHozon, then twelve data rows.
        Dim Str1(12) As String
        Dim i, j As Integer
        Dim Str2() As String

        ' If the file cannot be opened, the constructor throws and sr stays Nothing. Every read
        ' below then fails and is skipped, so the grid is left unchanged.
        Dim sr As New StreamReader(FullFileName(2))
        For i = 0 To 12
            ' At end of file ReadLine gives Nothing. The Replace calls on that line then throw and
            ' are skipped, so a short file fills only the rows it has.
            Str1(i) = sr.ReadLine
            ' Quotes are dropped and tabs are turned into commas, so quoted and tab-separated
            ' files read the same. A value holding a comma or a quote would shift every column
            ' after it.
            Str1(i) = Str1(i).Replace("""", "")
            Str1(i) = Str1(i).Replace(vbTab, ",")
        Next
        sr.Close()

        For i = 0 To 11
            ' Str1(0) is the header, so data line i + 1 fills grid row i. Saved rows end with ",",
            ' which gives a nineteenth empty piece that j never reads.
            Str2 = Split(Str1(i + 1), ",")  '""区切り文字
            For j = 0 To 17
                DGKouKir(i, j) = Str2(j)
            Next
        Next

    End Sub

    '光熱費記録保存 KinKou3Kou.csv
    Private Sub KinKouKouHozon()
        Dim i, j As Integer
        Dim s As String
        Try
            ' False overwrites the whole file. The header plus 12 rows make the 13 lines the
            ' reader takes.
            Dim sw As New StreamWriter(FullFileName(2), False, Encoding.Unicode)
            ' There are 18 header columns: one label and five years for each of electricity, gas
            ' and water. They match j running from 0 to 17 below.
            s = "電気,2007,2008,2009,2010,2011," & _
            "ガス,2007,2008,2009,2010,2011," & _
            "水道,2007,2008,2009,2010,2011"
            sw.WriteLine(s)
            For i = 0 To 11
                s = ""
                For j = 0 To 17
                    ' Every cell, including the last, is followed by ",". An empty cell converts
                    ' to Nothing and adds no text, so it leaves an empty field between the commas.
                    s = s & CType(DGKouKir(i, j), String) & ","
                Next
                sw.WriteLine(s)
            Next
            sw.Close()
        Catch ex As Exception
            ' Any failure shows this fixed message, not the exception text. Lines written before
            ' the failure may already be in the file.
            MsgBox("光熱費記録の保存(KinKou3Kou.csv)に失敗しました", MsgBoxStyle.OKOnly, "光熱費記録")
        End Try
    End Sub

    '初期設定数字
    Private Sub RadioButtonSyoki_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles RadioButtonSyoki1.GotFocus, RadioButtonSyoki2.GotFocus, RadioButtonSyoki3.GotFocus, RadioButtonSyoki4.GotFocus, _
    RadioButtonSyoki11.GotFocus, RadioButtonSyoki12.GotFocus, RadioButtonSyoki13.GotFocus, _
    RadioButtonSyoki31.GotFocus, RadioButtonSyoki32.GotFocus, RadioButtonSyoki33.GotFocus, RadioButtonSyoki34.GotFocus, _
    RadioButtonSyoki35.GotFocus, RadioButtonSyoki36.GotFocus, RadioButtonSyoki37.GotFocus, RadioButtonSyoki38.GotFocus, RadioButtonSyoki39.GotFocus
        ' This runs on GotFocus, not on CheckedChanged, so a value is recorded when a button gets
        ' focus. It reaches the file only when KinKouHozon saves it.
        Dim STR1 As String
        ' This matches on the button's caption, so changing a caption stops that button setting
        ' SyoSet.
        STR1 = CType(sender, RadioButton).Text
        ' The page values 0, 1, 4 and 5 equal the tab indices MenuItem_Click uses for the loan,
        ' electricity, gas and water pages.
        If STR1 = "均等払い" Then SyoSet(0) = 0
        If STR1 = "電気" Then SyoSet(0) = 1
        If STR1 = "ガス" Then SyoSet(0) = 4
        If STR1 = "水道" Then SyoSet(0) = 5

        ' A caption that matches none of these tests leaves SyoSet unchanged. SyoSet(3) is never
        ' set here and keeps the value loaded from the file.
        If STR1 = "数なし" Then SyoSet(1) = 0
        If STR1 = "かな記号" Then SyoSet(1) = 3
        If STR1 = "ローマ字記号" Then SyoSet(1) = 6

        If STR1 = "終なし" Then SyoSet(2) = 0
        If STR1 = "かな変" Then SyoSet(2) = 1
        If STR1 = "かな無変" Then SyoSet(2) = 2
        If STR1 = "かな記" Then SyoSet(2) = 3
        If STR1 = "ローマ変" Then SyoSet(2) = 4
        If STR1 = "ローマ無変" Then SyoSet(2) = 5
        If STR1 = "ローマ記" Then SyoSet(2) = 6
        If STR1 = "手書検索" Then SyoSet(2) = 7
        If STR1 = "手書入力" Then SyoSet(2) = 8

    End Sub

    Private Sub MenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles MIKinKouHoz.Click, MIGas.Click, MIPen.Click, MISou.Click, _
    MISui.Click, MITyo.Click, MIEnd.Click, MIVer.Click, MIDenCo2.Click, _
    MIList.Click, MIDen.Click, MIKouYom.Click, MIKouHoz.Click, MIKouKir.Click, _
    MIKinKouYom.Click, MIKinTuiHoz.Click, MIKinto.Click, MIDenDat.Click, MIIdo.Click, MISet.Click, MISui2.Click
        ' The tests are separate If statements, not an Else chain, so each one is checked against
        ' the caption. Only one can match, since the captions differ.
        Dim STR1 As String
        ' Every action is picked by the menu item's caption, and each SelectedIndex is a tab
        ' position. Renaming items or reordering tabs changes what they do.
        STR1 = CType(sender, MenuItem).Text
        If STR1 = "均等払いローン" Then TabControlKinKou.SelectedIndex = 0
        If STR1 = "電気料金" Then TabControlKinKou.SelectedIndex = 1
        If STR1 = "電気データ" Then TabControlKinKou.SelectedIndex = 2
        If STR1 = "電気料・Co2" Then TabControlKinKou.SelectedIndex = 3
        If STR1 = "ガス料金" Then TabControlKinKou.SelectedIndex = 4
        If STR1 = "水道料金" Then TabControlKinKou.SelectedIndex = 5
        If STR1 = "水道料金②" Then TabControlKinKou.SelectedIndex = 6
        If STR1 = "光熱費記録" Then TabControlKinKou.SelectedIndex = 7
        If STR1 = "ペンメモ" Then TabControlKinKou.SelectedIndex = 8
        If STR1 = "設定" Then TabControlKinKou.SelectedIndex = 9

        If STR1 = "操作と注意事項" Then TabControlKinKou.SelectedIndex = 10
        If STR1 = "著作権" Then TabControlKinKou.SelectedIndex = 11
        If STR1 = "リスト" Then
            'リスト
            If DisplyFg = True Then
                ' Pages 1, 3, 4 and 5 are the electricity, CO2, gas and water tab positions that
                ' the menu items above select.
                Select Case TabControlKinKou.SelectedIndex
                    Case 1
                        ' A list taller than its short height is shrunk and its panel shown.
                        ' Otherwise the panel is hidden and the list grows, so LBDen1 toggles
                        ' between 50 and 146 high.
                        If 50 < LBDen1.Size.Height Then
                            LBDen1.Size = New System.Drawing.Size(236, 50)
                            PDen1.Visible = True
                        Else
                            PDen1.Visible = False
                            LBDen1.Size = New System.Drawing.Size(236, 146)
                        End If
                    Case 3
                        ' The box toggles between 74 high at y=167 and the full 236 high at y=4.
                        If 74 < TBDenCo2_11.Size.Height Then
                            TBDenCo2_11.Location = New System.Drawing.Point(4, 167)
                            TBDenCo2_11.Size = New System.Drawing.Size(232, 74)
                        Else
                            TBDenCo2_11.Location = New System.Drawing.Point(4, 4)
                            TBDenCo2_11.Size = New System.Drawing.Size(232, 236)
                        End If
                    Case 4
                        ' The gas list toggles between 62 and 146 high. PGas1 is shown only while
                        ' the list is short, and TBGas_Set_Out moves this same panel.
                        If 62 < LBGas1.Size.Height Then
                            LBGas1.Size = New System.Drawing.Size(236, 62)
                            PGas1.Visible = True
                        Else
                            PGas1.Visible = False
                            LBGas1.Size = New System.Drawing.Size(236, 146)
                        End If
                    Case 5
                        ' The water list toggles between 50 and 146 high, with PSui2 shown only
                        ' while it is short. TBSui_Set_In and TBSui_Set_Out move the same panel.
                        If 50 < LBSui1.Size.Height Then
                            LBSui1.Size = New System.Drawing.Size(236, 50)
                            PSui2.Visible = True
                        Else
                            PSui2.Visible = False
                            LBSui1.Size = New System.Drawing.Size(236, 146)
                        End If
                    Case Else
                        MsgBox("このページでリスト表示はありません", MsgBoxStyle.OKOnly, "リスト")
                End Select
            Else
                Select Case TabControlKinKou.SelectedIndex
                    ' These pages have a list view, so while DisplyFg is False they do nothing
                    ' here rather than show the message.
                    Case 1, 3, 4, 5
                    Case Else
                        MsgBox("このページでリスト表示はありません", MsgBoxStyle.OKOnly, "リスト")
                End Select
            End If

        End If

        ' Loading overwrites every field on every page with values from the file, and the preset
        ' page too.
        If STR1 = "均等払い光熱費の読込(KinKou3.xml)" Then
            Dim answer As MsgBoxResult = _
            MsgBox("KinKou3.xmlを読込みます", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton1, "均等払い・光熱費")
            ' Each file action runs only after Yes. DefaultButton1 makes Yes the default.
            If answer = MsgBoxResult.Yes Then
                KinKouYomikomi()
            End If
        End If
        If STR1 = "均等払い光熱費の保存(KinKou3.xml)" Then
            Dim answer As MsgBoxResult = _
            MsgBox("KinKou3.xmlを保存します", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton1, "均等払い・光熱費")
            If answer = MsgBoxResult.Yes Then
                KinKouHozon()
            End If
        End If
        ' The CSV append adds one row per confirmation, so choosing it twice adds the same row
        ' twice.
        If STR1 = "均等払いの追加保存(KinKou3Kin.csv)" Then
            Dim answer As MsgBoxResult = _
            MsgBox("KinKou3Kin.csvを追加保存します", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton1, "均等払い・光熱費")
            If answer = MsgBoxResult.Yes Then
                KinKouKinTuiHozon()
            End If
        End If

        If STR1 = "光熱費記録の読込(KinKou3Kou.csv)" Then
            Dim answer As MsgBoxResult = _
            MsgBox("KinKou3Kou.csvを読込みます", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton1, "均等払い・光熱費")
            If answer = MsgBoxResult.Yes Then
                KinKouKouYomikomi()
            End If
        End If
        If STR1 = "光熱費記録の保存(KinKou3Kou.csv)" Then
            Dim answer As MsgBoxResult = _
            MsgBox("KinKou3Kou.csvを保存します", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton1, "均等払い・光熱費")
            If answer = MsgBoxResult.Yes Then
                KinKouKouHozon()
            End If
        End If

        If STR1 = "終了" Then
            Dim answer As MsgBoxResult = _
            MsgBox("均等払い・光熱費を終了します", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton1, "均等払い・光熱費")
            If answer = MsgBoxResult.Yes Then
                ' Close ends the form without saving. Only the save menu items write the files.
                Me.Close()
            End If
        End If
        If STR1 = "バージョン情報" Then
            MsgBox("均等払い・光熱費 v3.6.1 cf1" & _
            vbCrLf & _
            "作成 2009年01月14日" & _
            vbCrLf & _
            ".NET Compact Framework 1.*版" & _
            vbCrLf & _
            ".NET Framework 1.*版", MsgBoxStyle.OKOnly, "バージョン情報")
        End If


    End Sub

    ''' <summary>
    ''' UpDoFg 1 makes BGas1_Click and BSui1_Click compute the charge from the usage box.
    ''' </summary>
    Private Sub IPET(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles TBGas11.GotFocus, TBSui11.GotFocus, TBDen11.GotFocus, TBKin11.GotFocus, _
    TBKin12.GotFocus, TBKin13.GotFocus, TBKin21.GotFocus, TBKouKir1.GotFocus, _
    TBDenCo2_7.GotFocus, TBDenCo2_6.GotFocus, TBDenCo2_5.GotFocus, _
    TBDenCo2_4.GotFocus, TBDenCo2_3.GotFocus, TBDenCo2_2.GotFocus, TBDenCo2_1.GotFocus, _
    TBDenCo2_8.GotFocus
        ' UpDoFg holds the value set by the control that got focus last. These boxes set 1.
        UpDoFg = 1
    End Sub


    ''' <summary>
    ''' With UpDoFg at 0, the calculate buttons only show their message about where the cursor was
    ''' before converting.
    ''' </summary>
    Private Sub IPEF(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles TPSui2.Click, TBDenCo2_11.GotFocus, TPKinto.Click, TPSet.Click, BKin1.GotFocus, RBKin1.GotFocus, TPDenCo2.Click
        ' Clicking these pages or focusing these controls resets UpDoFg to 0.
        UpDoFg = 0

    End Sub

    ''' <summary>
    ''' UpDoFg 2 makes BGas1_Click work the usage back from the charge. BSui1_Click has no such
    ''' mode, and the water charge box is not in this list.
    ''' </summary>
    Private Sub KouEn(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles TBGas12.GotFocus, TBDen12.GotFocus
        UpDoFg = 2
    End Sub

    Private Sub KouSizisuu(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles TBDen13.GotFocus, TBGas14.GotFocus, TBSui14.GotFocus, _
    TBGas13.GotFocus, TBSui13.GotFocus
        ' UpDoFg 3 makes the calculate handlers set usage to the difference of the two meter
        ' readings, for example 1250 - 1230 = 20, and then compute the charge.
        UpDoFg = 3
    End Sub

End Class
