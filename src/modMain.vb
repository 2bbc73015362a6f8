'---------------------------------------------------------------------
' MT1010 顧客店舗ＤＭ設定処理 : 起動
'---------------------------------------------------------------------
Module modMain

    ''' <summary>
    ''' Store list shared by the search, which fills it, and F12, which reads it.
    ''' </summary>
    Public gdtbMain As New DataTable
    Public gobjTENPO As New clsTENPO.TENPO
    Public gobjKMFTENPO As New clsKMFTENPO.KMFTENPO

    Public Sub Main()
        ' The ini file has to be read before the form exists, because Load opens the connection
        ' from gstrIni接続.
        clsCommDB.CommDB.SubIni読込(IO.Path.Combine(Application.StartupPath, "MT1010.ini"))
        Application.Run(New mFrmMT1010)
    End Sub

End Module
