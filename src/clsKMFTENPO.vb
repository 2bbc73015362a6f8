'---------------------------------------------------------------------
' KMFTENPO : 顧客店舗 (顧客ごと・店舗ごとの DM フラグ)
'---------------------------------------------------------------------
Imports System.Data.OracleClient

Namespace Global.clsKMFTENPO

    Public Class KMFTENPO

        Public Structure KMFTENPO_Data
            Public intDMFLG As Integer
        End Structure

        Public gintKAISYA As Integer
        Public gintTENPO As Integer
        Public glngCD As Long
        Public gudtKMFTENPO As KMFTENPO_Data

        '---------------------------------------------------------------------
        ' gintKAISYA, gintTENPO, glngCD の記録があれば True、その内容を gudtKMFTENPO へ
        '---------------------------------------------------------------------
        Public Function FncKMFTENPO_Check() As Boolean
            Dim cmdKMFTENPO As New OracleCommand("SELECT DMFLG FROM KMFTENPO WHERE KAISYA = :KAISYA AND TENPO = :TENPO AND CD = :CD", gcnnMate)
            Dim drdKMFTENPO As OracleDataReader

            cmdKMFTENPO.Parameters.AddWithValue("KAISYA", gintKAISYA)
            cmdKMFTENPO.Parameters.AddWithValue("TENPO", gintTENPO)
            cmdKMFTENPO.Parameters.AddWithValue("CD", glngCD)
            drdKMFTENPO = cmdKMFTENPO.ExecuteReader()
            FncKMFTENPO_Check = drdKMFTENPO.Read()
            If FncKMFTENPO_Check Then
                gudtKMFTENPO.intDMFLG = CInt(drdKMFTENPO("DMFLG"))
            End If
            drdKMFTENPO.Close()
        End Function

    End Class

End Namespace
