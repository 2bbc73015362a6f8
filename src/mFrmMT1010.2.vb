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

#Region " Windows フォーム デザイナで生成されたコード "

#End Region
End Class
