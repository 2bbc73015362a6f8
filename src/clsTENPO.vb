'---------------------------------------------------------------------
' TENPO : 店舗マスタ
'---------------------------------------------------------------------
Imports System.Data.OracleClient

Namespace Global.clsTENPO

    Public Class TENPO

        ''' <summary>
        ''' Company code bound as :KAISYA. It must be set before Fnc店舗をDataTableへ is called.
        ''' </summary>
        Public mintKAISYA As Integer

        '---------------------------------------------------------------------
        ' 会社 mintKAISYA の店舗のうち店舗コードが intFrom～intTo のものを、
        ' 店舗コード順に TENPOCD, TENPONM, DM = 0, UPDATE = 0 で dtbTENPO へ加える。
        ' 戻り値は dtbTENPO の行数
        '---------------------------------------------------------------------
        Public Function Fnc店舗をDataTableへ(ByVal dtbTENPO As DataTable, ByVal intFrom As Integer, ByVal intTo As Integer) As Integer
            ' The constant columns DM and UPDATE give every row the two flags the form fills in
            ' later. UPDATE is quoted because it is a reserved word in SQL.
            Dim cmdTENPO As New OracleCommand("SELECT TENPOCD, TENPONM, 0 AS DM, 0 AS ""UPDATE"" FROM TENPO" _
                & " WHERE KAISYA = :KAISYA AND TENPOCD BETWEEN :TENPOFROM AND :TENPOTO ORDER BY TENPOCD", gcnnMate)

            cmdTENPO.Parameters.AddWithValue("KAISYA", mintKAISYA)
            cmdTENPO.Parameters.AddWithValue("TENPOFROM", intFrom)
            cmdTENPO.Parameters.AddWithValue("TENPOTO", intTo)
            ' Load adds to the rows dtbTENPO already holds, so the form clears it first. The count
            ' returned includes any earlier rows.
            dtbTENPO.Load(cmdTENPO.ExecuteReader())
            Return dtbTENPO.Rows.Count
        End Function

    End Class

End Namespace
