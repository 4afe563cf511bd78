Imports System.Reflection

' 表示した FormKintoBarai をテストごとに作り、プログラムの横のデータファイルを元に戻す
Public MustInherit Class FormTestBase
    Implements IDisposable

    ''' <summary>
    ''' Data files are looked up in the folder of the assembly holding FormKintoBarai, so the tests
    ''' and the form use the same files.
    ''' </summary>
    Protected ReadOnly ProgramDir As String = Path.GetDirectoryName(GetType(FormKintoBarai).Assembly.Location)
    Protected ReadOnly Window As FormKintoBarai
    ''' <summary>
    ''' Bytes of the record file, read before each test and written back in Dispose so one test's
    ''' saves never reach the next; the file must exist or ReadAllBytes throws.
    ''' </summary>
    Private ReadOnly KouCsv As Byte()
    Private ReadOnly Messages As New List(Of String)
    ''' <summary>
    ''' Boxes already answered; a closing box can still be listed on the next tick, and this keeps
    ''' its text from being recorded twice.
    ''' </summary>
    Private ReadOnly Answered As New List(Of Form)
    ''' <summary>
    ''' Tick runs on the UI message loop, which keeps pumping while a modal MsgBox is up, so a box
    ''' raised inside a click is answered and the click returns.
    ''' </summary>
    Private ReadOnly BoxTimer As New Timer With {.Interval = 50}

    Protected Sub New()
        KouCsv = File.ReadAllBytes(DataFile("KinKou3Kou.csv"))
        ' Both files are removed before the window opens, so every window starts without them.
        File.Delete(DataFile("KinKou3.xml"))
        File.Delete(DataFile("KinKou3Kin.csv"))
        AddHandler BoxTimer.Tick, AddressOf AnswerBoxes
        BoxTimer.Start()
        Window = OpenWindow()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        BoxTimer.Dispose()
        Window.Dispose()
        File.WriteAllBytes(DataFile("KinKou3Kou.csv"), KouCsv)
        File.Delete(DataFile("KinKou3.xml"))
        File.Delete(DataFile("KinKou3Kin.csv"))
    End Sub

    Protected Function DataFile(ByVal name As String) As String
        Return Path.Combine(ProgramDir, name)
    End Function

    Protected Function OpenWindow() As FormKintoBarai
        Dim f As New FormKintoBarai
        f.Show()
        ' DoEvents lets the messages queued by Show run before a test touches the controls.
        Application.DoEvents()
        Return f
    End Function

    ' action の間に出た MsgBox の文を順に返す
    Protected Function Answer(ByVal action As Action) As List(Of String)
        Messages.Clear()
        action()
        Return New List(Of String)(Messages)
    End Function

    ' 開いた MsgBox を Yes（OK）で閉じ、その文を Messages へ
    Private Sub AnswerBoxes(ByVal sender As Object, ByVal e As EventArgs)
        ' A snapshot is taken because answering boxes closes them and changes OpenForms.
        Dim open(Application.OpenForms.Count - 1) As Form
        CType(Application.OpenForms, System.Collections.ICollection).CopyTo(open, 0)
        For Each box As Form In open
            If Not TypeOf box Is FormKintoBarai AndAlso Not Answered.Contains(box) Then
                Answered.Add(box)
                ' Reads each box's non-public instance field msgbox_text; GetField gives Nothing
                ' for a type without it, and then this line throws.
                Messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                box.DialogResult = DialogResult.Yes
            End If
        Next
    End Sub

    Protected Function Lines(ByVal list As ListBox) As List(Of String)
        Dim texts As New List(Of String)
        For Each item As Object In list.Items
            texts.Add(CStr(item))
        Next
        Return texts
    End Function

    ' 利用者がそのボックスを選んで入力したように
    Protected Sub Enter(ByVal box As TextBox, ByVal text As String)
        box.Focus()
        box.Text = text
    End Sub
End Class
