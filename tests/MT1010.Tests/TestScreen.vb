Imports System.Data.OracleClient
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'---------------------------------------------------------------------
' 画面をスキーマから作った SQLite の DB で開く
'---------------------------------------------------------------------
Friend Module TestScreen

    'strData : スキーマの後に流す INSERT 文
    Friend Function FncOpen(ByVal strData As String, Optional ByVal intSyoriTenpo As Integer = 99999) As mFrmMT1010
        ' A random folder per call gives each test its own database file and ini, so no test sees
        ' another test's rows.
        Dim strDir As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Dim strIni As String = IO.Path.Combine(strDir, "MT1010.ini")
        Dim strConnect As String = "Data Source=" & IO.Path.Combine(strDir, "MT1010.db")
        Dim frm As New mFrmMT1010

        IO.Directory.CreateDirectory(strDir)
        ' The schema script copied next to the test binaries runs first and strData after it, as
        ' one command string; with an empty strData the tables exist but hold no rows.
        FncExecute(strConnect, IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MT1010.sql")) & strData)
        ' The ini is written and loaded into clsCommDB.CommDB before Show, so the form's load sees
        ' company 1, the processing store and this connection. The default 99999 matches no store
        ' code in these tests.
        IO.File.WriteAllLines(strIni, {"KAISYA=1", "SYORITENPO=" & intSyoriTenpo, "CONNECT=" & strConnect})
        clsCommDB.CommDB.SubIni読込(strIni)
        frm.Show()
        Return frm
    End Function

    Friend Function FncExecute(ByVal strConnect As String, ByVal strSQL As String) As Integer
        Using cnn As New OracleConnection(strConnect)
            cnn.Open()
            Return New OracleCommand(strSQL, cnn).ExecuteNonQuery()
        End Using
    End Function

    '顧客 lngCD の KMFTENPO ("店舗:DMFLG" を店舗順に)
    Friend Function FncRecords(ByVal lngCD As Long) As String
        Dim dtb As New DataTable
        ' Runs on the form's own gcnnMate connection, and the rows come back joined by spaces in
        ' TENPO order.
        dtb.Load(New OracleCommand("SELECT TENPO || ':' || DMFLG AS R FROM KMFTENPO WHERE CD = " & lngCD & " ORDER BY TENPO",
                                   clsCommDB.CommDB.gcnnMate).ExecuteReader())
        Return String.Join(" ", dtb.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("R"))))
    End Function

    'キーを押す (KeyPreview でフォームに届く KeyDown)
    Friend Sub SubPress(ByVal frm As Form, ByVal key As Keys)
        ' Calls Control.OnKeyDown on the form itself, so the form's KeyDown handlers run whichever
        ' control has focus.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, {New KeyEventArgs(key)})
    End Sub

    'subAction の間に出たモーダルのメッセージを閉じ (押されるのを待たずに)、その数を返す
    Friend Function FncCloseMessages(ByVal subAction As Action) As Integer
        Dim intCount As Integer
        ' A Windows Forms timer ticks on the UI thread. While subAction is blocked in a modal
        ' message loop, the ticks still run there and close the dialog.
        Dim tmr As New Timer With {.Interval = 100}

        AddHandler tmr.Tick, Sub()
                                 ' ToList copies OpenForms first, because closing a form can
                                 ' change that collection during the loop.
                                 For Each frmOpen As Form In Application.OpenForms.Cast(Of Form).ToList()
                                     If frmOpen.Modal Then
                                         intCount += 1
                                         frmOpen.Close()
                                     End If
                                 Next frmOpen
                             End Sub
        tmr.Start()
        Try
            subAction()
        Finally
            ' Disposing the timer in Finally stops it even when subAction throws.
            tmr.Dispose()
        End Try
        Return intCount
    End Function

    '表示中の店舗枠の「店舗コード 店舗名 チェック」
    Friend Function FncSlots(ByVal frm As mFrmMT1010) As List(Of String)
        Dim lst As New List(Of String)
        Dim intNo As Integer
        For intNo = 1 To 75
            ' Slots are found by name, Chk01 to Chk75, and hidden slots are skipped as unused.
            Dim chk As CheckBox = CType(frm.Panel1.Controls("Chk" & Format(intNo, "00")), CheckBox)
            If chk.Visible Then
                lst.Add(frm.Panel1.Controls("lblTenpo" & Format(intNo, "00")).Text & " " _
                    & frm.Panel1.Controls("lblTenpoNM" & Format(intNo, "00")).Text & " " & chk.Checked)
            End If
        Next intNo
        Return lst
    End Function

    'F1～F12 ボタンの使用可否 ("F1 F3 F11" のように)
    Friend Function FncEnabledKeys(ByVal frm As mFrmMT1010) As String
        Dim lst As New List(Of String)
        Dim intKey As Integer
        For intKey = 1 To 12
            If frm.CntFP.Fkey(intKey).Enabled Then
                lst.Add("F" & intKey)
            End If
        Next intKey
        Return String.Join(" ", lst)
    End Function

End Module
