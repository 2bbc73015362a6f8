'---------------------------------------------------------------------
' KMFTENPO : 顧客店舗 (顧客ごと・店舗ごとの DM フラグ)
'---------------------------------------------------------------------
Imports System.Data.OracleClient

Namespace Global.clsKMFTENPO

    Public Class KMFTENPO

        ''' <summary>
        ''' Only DMFLG is held. The check fills it, and insert and update write it.
        ''' </summary>
        Public Structure KMFTENPO_Data
            Public intDMFLG As Integer
        End Structure

        ''' <summary>
        ''' Key of the record that all three commands act on. The caller sets these before each
        ''' call; otherwise they keep the values from the previous call.
        ''' </summary>
        Public gintKAISYA As Integer
        Public gintTENPO As Integer
        Public glngCD As Long
        Public gudtKMFTENPO As KMFTENPO_Data

        '---------------------------------------------------------------------
        ' gintKAISYA, gintTENPO, glngCD の記録があれば True、その内容を gudtKMFTENPO へ
        '---------------------------------------------------------------------
        Public Function FncKMFTENPO_Check() As Boolean
            Dim drdKMFTENPO As OracleDataReader

            ' Runs on the shared gcnnMate outside any transaction, and only the first row is read.
            ' When no row matches, gudtKMFTENPO keeps whatever value it held before.
            drdKMFTENPO = FncCommand("SELECT DMFLG FROM KMFTENPO WHERE KAISYA = :KAISYA AND TENPO = :TENPO AND CD = :CD", gcnnMate).ExecuteReader()
            FncKMFTENPO_Check = drdKMFTENPO.Read()
            If FncKMFTENPO_Check Then
                gudtKMFTENPO.intDMFLG = CInt(drdKMFTENPO("DMFLG"))
            End If
            ' Closing the reader frees the shared connection for the next command on it.
            drdKMFTENPO.Close()
        End Function

        '---------------------------------------------------------------------
        ' gudtKMFTENPO.intDMFLG で記録を加える / 書き換える (trnOracle の中で)
        '---------------------------------------------------------------------
        Public Function FncKMFTENPO_Insert(ByVal trnOracle As OracleTransaction) As Integer
            ' Returns the number of rows inserted, as ExecuteNonQuery gives it.
            Return FncWrite("INSERT INTO KMFTENPO (KAISYA, TENPO, CD, DMFLG) VALUES (:KAISYA, :TENPO, :CD, :DMFLG)", trnOracle)
        End Function

        Public Function FncKMFTENPO_Update(ByVal trnOracle As OracleTransaction) As Integer
            ' Returns 0 when no record has this key, and in that case nothing is added.
            Return FncWrite("UPDATE KMFTENPO SET DMFLG = :DMFLG WHERE KAISYA = :KAISYA AND TENPO = :TENPO AND CD = :CD", trnOracle)
        End Function

        Private Function FncWrite(ByVal strSQL As String, ByVal trnOracle As OracleTransaction) As Integer
            ' The command runs on the transaction's own connection and is enlisted in trnOracle,
            ' so the write is committed or rolled back together with the caller's other writes.
            Dim cmdKMFTENPO As OracleCommand = FncCommand(strSQL, trnOracle.Connection)

            cmdKMFTENPO.Transaction = trnOracle
            ' DMFLG is added after the three key parameters that FncCommand binds, which matches
            ' the :DMFLG placeholder in both SQL texts.
            cmdKMFTENPO.Parameters.AddWithValue("DMFLG", gudtKMFTENPO.intDMFLG)
            Return cmdKMFTENPO.ExecuteNonQuery()
        End Function

        'gintKAISYA, gintTENPO, glngCD を :KAISYA, :TENPO, :CD に渡すコマンド
        Private Function FncCommand(ByVal strSQL As String, ByVal cnnMate As OracleConnection) As OracleCommand
            FncCommand = New OracleCommand(strSQL, cnnMate)
            FncCommand.Parameters.AddWithValue("KAISYA", gintKAISYA)
            FncCommand.Parameters.AddWithValue("TENPO", gintTENPO)
            FncCommand.Parameters.AddWithValue("CD", glngCD)
        End Function

    End Class

End Namespace
