Option Strict Off
Option Explicit On

Imports System.Data.OracleClient
Imports clsCommDB.CommDB
Imports clsKMF.KMF
Imports clsKMFTENPO.KMFTENPO
Imports clsSNAME.SNAME
Imports clsTANTO.TANTO
Imports clsTENPO.TENPO


Imports Frm顧客検索.顧客検索


Partial Public Class mFrmMT1010
    Inherits System.Windows.Forms.Form

    '項目データ (gudt項目Data) の 1 件
    Public Structure 項目
        Public strNAME As String
    End Structure

    '---------------------------------------------------------------------
    ' 店舗枠 intNo (1～75) : lblTenpoNN, lblTenpoNMNN, ChkNN (NN は 2 桁)
    '---------------------------------------------------------------------
    Private Function lblTenpo(ByVal intNo As Integer) As Label
        ' Looks the control up by name among Panel1's direct children; for intNo 7 the name is
        ' lblTenpo07. A name that is not found gives Nothing.
        Return CType(Panel1.Controls("lblTenpo" & Format(intNo, "00")), Label)
    End Function

    Private Function lblTenpoNM(ByVal intNo As Integer) As Label
        Return CType(Panel1.Controls("lblTenpoNM" & Format(intNo, "00")), Label)
    End Function

    Private Function chk(ByVal intNo As Integer) As CheckBox
        Return CType(Panel1.Controls("Chk" & Format(intNo, "00")), CheckBox)
    End Function

    Private Sub mFrmMT1010_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'F実行 (12) まで添字に使う
        ReDim Fkey(F実行)

        ' The connection stays open for the life of the form and is shared through gcnnMate, which
        ' the TENPO and KMFTENPO classes use. It must be open before any search runs.
        mcnnMate = New OracleConnection(gstrIni接続)
        mcnnMate.Open()
        gcnnMate = mcnnMate

        Sub画面初期化()
    End Sub

    Private Sub mFrmMT1010_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' This also closes the connection that gcnnMate points to.
        mcnnMate.Close()
    End Sub

    '---------------------------------------------------------------------
    ' 初期状態 : ヘッダーを消し、店舗枠を隠し、顧客番号を入力可にする
    '---------------------------------------------------------------------
    Private Sub Sub画面初期化()
        Dim intNo As Integer
        Dim ctl As Control

        For Each ctl In New Control() {txt顧客番号, txt名前, txt郵便, txt住所, txt電話, txt携帯, txt店舗, lbl店舗名称, txt担当者, lbl担当者名称}
            ctl.Text = ""
        Next ctl

        ' Hides all 75 slots and enables them again, which undoes the disabling that a
        ' processing-store limit applied to the last list.
        For intNo = 1 To 75
            For Each ctl In New Control() {lblTenpo(intNo), lblTenpoNM(intNo), chk(intNo)}
                ctl.Visible = False
                ctl.Enabled = True
            Next ctl
        Next intNo

        ' Search is on and execute is off, so F12 cannot save until a customer has been looked up.
        Me.Fkey(F終了) = True
        Me.Fkey(F中止) = True
        Me.Fkey(F検索) = True
        Me.Fkey(F実行) = False
        subFkey_Function()

        ' A search makes the number read-only, and this reopens it so a new customer can be
        ' entered.
        txt顧客番号.ReadOnly = False
        Me.ActiveControl = txt顧客番号
    End Sub

    '---------------------------------------------------------------------
    ' ファンクションキーパネルに見出しと使用可否 (Fkey) を表示する
    '---------------------------------------------------------------------
    Private Sub subFkey_Function()
        Dim intKey As Integer

        ' Four keys get captions. The loop then copies each Me.Fkey flag onto its panel button,
        ' reading indexes up to 12, which the ReDim in Load provides.
        CntFP.Fkey(F終了).Text = "F1" & vbCrLf & "終了"
        CntFP.Fkey(F中止).Text = "F3" & vbCrLf & "中止"
        CntFP.Fkey(F検索).Text = "F11" & vbCrLf & "検索"
        CntFP.Fkey(F実行).Text = "F12" & vbCrLf & "実行"
        For intKey = 1 To 12
            CntFP.Fkey(intKey).Enabled = Me.Fkey(intKey)
        Next intKey
    End Sub

    Private Sub mFrmMT1010_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        ' Keys.F1 to Keys.F12 are consecutive, so F1 maps to 1 and F12 to 12. For example, F11
        ' gives 122 - 112 + 1 = 11.
        If e.KeyCode >= Keys.F1 AndAlso e.KeyCode <= Keys.F12 Then
            e.Handled = True
            SubFkey_Job(e.KeyCode - Keys.F1 + 1)
        End If
    End Sub

    Private Sub CntFP_FkeyClick(ByVal intKey As Integer) Handles CntFP.FkeyClick
        ' Clicks and key presses share SubFkey_Job, so the same enable check applies to both.
        SubFkey_Job(intKey)
    End Sub

    '---------------------------------------------------------------------
    ' キー intKey (1～12) の処理。Fkey(intKey) が True の時だけ
    '---------------------------------------------------------------------
    Private Sub SubFkey_Job(ByVal intKey As Integer)
        ' Checked here as well because a key pressed on the keyboard does not go through the
        ' disabled panel button.
        If Not Me.Fkey(intKey) Then
            Exit Sub
        End If

        Select Case intKey
            Case F終了
                Me.Close()
            Case F中止
                Sub画面初期化()
            Case F検索
                SubF検索()
            Case F実行
                SubF実行()
        End Select
    End Sub
    '---------------------------------------------------------------------
    ' F11 検索 : 顧客番号の顧客をヘッダーに出し、店舗ごとの DM を一覧にする
    '---------------------------------------------------------------------
    Private Sub SubF検索()
        '貼り付けた文字は NnsTextBox の数字だけの制限を通らない
        If txt顧客番号.Text = "" OrElse txt顧客番号.Text Like "*[!0-9]*" Then
            MsgBox("顧客番号を入力してください。", MsgBoxStyle.Exclamation, lblTITLE.Text)
            Exit Sub
        End If

        ' The LEFT JOINs keep the customer even when the store or staff code has no master row;
        ' the name columns are then DBNull.
        mstrSQL_Main = "SELECT KMF.NAME, KMF.YUBIN, KMF.JUSYO, KMF.TEL, KMF.KEITAI, KMF.TENPO, TENPO.TENPONM, KMF.TANTO, TANTO.TANTONM" _
            & " FROM KMF LEFT JOIN TENPO ON TENPO.KAISYA = KMF.KAISYA AND TENPO.TENPOCD = KMF.TENPO" _
            & " LEFT JOIN TANTO ON TANTO.KAISYA = KMF.KAISYA AND TANTO.TANTOCD = KMF.TANTO"
        mstrSQL_Where = " WHERE KMF.KAISYA = :KAISYA AND KMF.CD = :CD"
        mstrSQL_Order = " ORDER BY KMF.CD"
        mstrSQL = mstrSQL_Main & mstrSQL_Where & mstrSQL_Order

        mcmdMate = New OracleCommand(mstrSQL, mcnnMate)
        mcmdMate.Parameters.AddWithValue("KAISYA", gintIni会社)
        mcmdMate.Parameters.AddWithValue("CD", CLng(txt顧客番号.Text))
        mdrdMate = mcmdMate.ExecuteReader()
        mdtbKMF = New DataTable
        ' Load reads the whole result and closes the reader, so the connection is free for the
        ' store queries that follow.
        mdtbKMF.Load(mdrdMate)

        ' An unknown number leaves the screen as it was and keeps search available.
        If mdtbKMF.Rows.Count = 0 Then
            MsgBox("該当する顧客がありません。", MsgBoxStyle.Exclamation, lblTITLE.Text)
            Exit Sub
        End If

        With mdtbKMF.Rows(0)
            ' Appending "" turns a DBNull column into empty text.
            txt名前.Text = .Item("NAME") & ""
            txt郵便.Text = .Item("YUBIN") & ""
            txt住所.Text = .Item("JUSYO") & ""
            txt電話.Text = .Item("TEL") & ""
            txt携帯.Text = .Item("KEITAI") & ""
            txt店舗.Text = .Item("TENPO") & ""
            lbl店舗名称.Text = .Item("TENPONM") & ""
            txt担当者.Text = .Item("TANTO") & ""
            lbl担当者名称.Text = .Item("TANTONM") & ""
        End With
        ' Locking the number keeps the list tied to the customer that F12 saves, because SubF実行
        ' reads this text again.
        txt顧客番号.ReadOnly = True

        ' Fills gdtbMain and the slots, then turns F11 off and F12 on.
        Sub顧客店舗DM_取得()
    End Sub

    '---------------------------------------------------------------------
    ' F12 実行 : 表示中の店舗の DM チェックを KMFTENPO へ書く (1 つのトランザクションで)
    '  UPDATE = 1 の店舗は書き換え、他はチェックがあれば加える。使えない店舗枠は触らない
    '---------------------------------------------------------------------
    Private Sub SubF実行()
        Dim Row As DataRow
        Dim intSPLIT As Integer

        Try
            ' Every write goes through this one transaction on mcnnMate, so a failure also undoes
            ' the stores already written.
            mtrnOracle = mcnnMate.BeginTransaction()
            ' Rows and slots share the index: row 0 is slot 1. At most 75 rows are visited because
            ' only 75 slots exist; with 3 stores the loop runs from 0 to 2.
            For intSPLIT = 0 To Math.Min(gdtbMain.Rows.Count, 75) - 1
                Row = gdtbMain.Rows(intSPLIT)
                ' A disabled slot, which belongs to a store other than the processing store, is
                ' skipped, so its stored DM flag is not rewritten from the screen.
                If chk(intSPLIT + 1).Enabled Then
                    With gobjKMFTENPO
                        .gintKAISYA = gintIni会社
                        .gintTENPO = CInt(Row.Item("TENPOCD"))
                        .glngCD = CLng(txt顧客番号.Text)
                        .gudtKMFTENPO.intDMFLG = If(chk(intSPLIT + 1).Checked, 1, 0)
                        ' UPDATE = 1 marks a store whose record existed at search time. That
                        ' record is updated even when unchecked, writing 0. A store without a
                        ' record gets one only when checked. For example, an unchecked 101 with a
                        ' record becomes 0, while an unchecked 103 with no record writes nothing.
                        If CInt(Row.Item("UPDATE")) = 1 Then
                            .FncKMFTENPO_Update(mtrnOracle)
                        ElseIf chk(intSPLIT + 1).Checked Then
                            .FncKMFTENPO_Insert(mtrnOracle)
                        End If
                    End With
                End If
            Next intSPLIT
            mtrnOracle.Commit()
        Catch ex As Exception
            ' mtrnOracle is still Nothing if BeginTransaction itself threw.
            If Not mtrnOracle Is Nothing Then
                mtrnOracle.Rollback()
            End If
            MsgBox("更新できませんでした。" & vbCrLf & ex.Message, MsgBoxStyle.Critical, lblTITLE.Text)
            ' The screen and keys stay as they were, so the user can run F12 again or cancel with
            ' F3.
            Exit Sub
        Finally
            ' Cleared on both paths so that no finished transaction is left behind.
            mtrnOracle = Nothing
        End Try

        MsgBox("更新しました。", MsgBoxStyle.Information, lblTITLE.Text)
        ' After a successful save the screen is reset, so the next save needs a new search.
        Sub画面初期化()
    End Sub

End Class
