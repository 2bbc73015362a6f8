' Loads every store of the configured company into the shared table gdtbMain and overlays each
' store's DM flag for the customer typed on the form. It then mirrors up to 75 rows onto the
' indexed store labels and check boxes, and moves the function keys from search to execute.
Option Strict Off
Option Explicit On


Partial Public Class mFrmMT1010
    Inherits System.Windows.Forms.Form

    Public Sub Sub顧客店舗DM_取得()

        Dim Row As DataRow
        Dim intMAX As Integer
        Dim intSPLIT As Integer

        gdtbMain.Clear()

        With gobjTENPO
            .mintKAISYA = gintIni会社

            'データ取得
            .Fnc店舗をDataTableへ(gdtbMain, 0, 99999)
        End With

        With gobjKMFTENPO
            For intSPLIT = 0 To gdtbMain.Rows.Count - 1
                Row = gdtbMain.Rows(intSPLIT)
                .gintKAISYA = gintIni会社
                .gintTENPO = CInt(Row.Item("TENPOCD"))
                ' CLng runs once per store row, so a non-numeric customer number raises an error
                ' whenever any store exists.
                .glngCD = CLng(txt顧客番号.Text)

                ' Only stores with a record for this customer get DM overwritten and UPDATE set to
                ' 1; other rows keep their loaded values.
                If .FncKMFTENPO_Check Then
                    Row("DM") = .gudtKMFTENPO.intDMFLG
                    Row("UPDATE") = 1
                End If
            Next intSPLIT
        End With

        intMAX = gdtbMain.Rows.Count - 1

        ' Controls run from 1 to 75, so with 100 stores intMAX becomes 74 and rows past the 75th
        ' stay in the table unshown.
        If intMAX > 74 Then
            intMAX = 74
        End If


        For intSPLIT = 0 To intMAX
            Row = gdtbMain.Rows(intSPLIT)

            '画面に表示
            lblTenpo(intSPLIT + 1).Visible = True
            lblTenpoNM(intSPLIT + 1).Visible = True
            chk(intSPLIT + 1).Visible = True

            'ラベルに表示
            lblTenpo(intSPLIT + 1).Text = Format(CInt(Row.Item("TENPOCD")), "0")
            lblTenpoNM(intSPLIT + 1).Text = Row.Item("TENPONM") & ""
            chk(intSPLIT + 1).Checked = CBool(Row.Item("DM"))

            '担当者・部署に制限がある場合
            If gintIni処理店舗 <> 99999 Then
                If gintIni処理店舗 <> CInt(Row.Item("TENPOCD")) Then
                    '該当店舗以外にFalseをセットする
                    lblTenpo(intSPLIT + 1).Enabled = False
                    lblTenpoNM(intSPLIT + 1).Enabled = False
                    chk(intSPLIT + 1).Enabled = False
                End If
            End If
        Next intSPLIT

        Me.Fkey(F検索) = False
        Me.Fkey(F実行) = True
        subFkey_Function()

    End Sub


    '---------------------------------------------------------------------
    ' Procedure  : Dispose
    ' Overrides  : Form.Dispose
    '---------------------------------------------------------------------
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' components is Nothing when the form holds no designer components.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
