'---------------------------------------------------------------------
' CommDB : 設定ファイル (MT1010.ini) の値と、共通の DB 接続
'---------------------------------------------------------------------
Imports System.Data.OracleClient

Namespace Global.clsCommDB

    Public Class CommDB

        ''' <summary>
        ''' Company code that the form's queries bind as :KAISYA. It stays 0 unless a KAISYA line is
        ''' read.
        ''' </summary>
        Public Shared gintIni会社 As Integer
        '変更できる店舗 (99999 = 全店舗)
        Public Shared gintIni処理店舗 As Integer
        ''' <summary>
        ''' Connection string that the form hands to OracleConnection when it loads.
        ''' </summary>
        Public Shared gstrIni接続 As String

        'フォームが開いた接続。店舗・顧客店舗の SQL はこの接続で走る
        Public Shared gcnnMate As OracleConnection

        '---------------------------------------------------------------------
        ' KAISYA=, SYORITENPO=, CONNECT= の行を読む
        '---------------------------------------------------------------------
        Public Shared Sub SubIni読込(ByVal strPath As String)
            Dim strLine As String
            Dim intPos As Integer
            Dim strValue As String

            ' The key is the text before the first '=', trimmed and upper-cased. For example, "
            ' kaisya = 3 " sets company 3. Lines with no '=' or starting with it are skipped, and
            ' unknown keys are ignored. A later line with the same key overwrites an earlier one.
            ' A non-numeric KAISYA or SYORITENPO value makes CInt throw, and the remaining lines
            ' are not read.
            For Each strLine In IO.File.ReadAllLines(strPath)
                intPos = strLine.IndexOf("="c)
                If intPos > 0 Then
                    strValue = strLine.Substring(intPos + 1).Trim
                    Select Case strLine.Substring(0, intPos).Trim.ToUpper
                        Case "KAISYA"
                            gintIni会社 = CInt(strValue)
                        Case "SYORITENPO"
                            gintIni処理店舗 = CInt(strValue)
                        Case "CONNECT"
                            gstrIni接続 = strValue
                    End Select
                End If
            Next strLine
        End Sub

    End Class

End Namespace
