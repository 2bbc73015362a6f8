' Holds the shared state of a Windows Forms form: 32 groups of controls and the Oracle objects,
' SQL pieces and lookup values that the other parts of this partial class work on. Each group is a
' check box plus two labels sharing one two-digit suffix, namely 01, 23 and every number from 46
' to 75. The Oracle connection and transaction fields are Public, so code outside the class can
' reach them, while the reader and command stay private. The named constants give fixed integer
' codes that the rest of the class can use in place of bare numbers.
Imports System.Data.OleDb
Imports System.Text.Encoding
Imports System.Data.OracleClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class mFrmMT1010

    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field here is WithEvents, so assigning a new instance to one moves any
    ''' Handles-bound event handlers to that instance; leaving a field Nothing means its handlers
    ''' never fire.
    ''' </summary>
    Friend WithEvents Chk01 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTenpoNM01 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo01 As System.Windows.Forms.Label
    ''' <summary>
    ''' The suffixes are declared out of numeric order, which has no effect, because placement and
    ''' tab order depend on the properties set on each control, not on where it is declared.
    ''' </summary>
    Friend WithEvents Chk46 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTenpoNM46 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo46 As System.Windows.Forms.Label
    Friend WithEvents Chk23 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTenpoNM23 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo23 As System.Windows.Forms.Label
    Friend WithEvents Chk50 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk49 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk48 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk47 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTenpoNM50 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo50 As System.Windows.Forms.Label
    Friend WithEvents lblTenpoNM49 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo49 As System.Windows.Forms.Label
    Friend WithEvents lblTenpoNM48 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo48 As System.Windows.Forms.Label
    Friend WithEvents lblTenpoNM47 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo47 As System.Windows.Forms.Label
    ''' <summary>
    ''' From this line to the end of the list, each group again keeps the order check box, name
    ''' label, then the other label; a new group added by hand should follow the same pattern and
    ''' suffix style.
    ''' </summary>
    Friend WithEvents Chk73 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTenpoNM73 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo73 As System.Windows.Forms.Label
    Friend WithEvents Chk72 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTenpoNM72 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo72 As System.Windows.Forms.Label
    Friend WithEvents Chk71 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTenpoNM71 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo71 As System.Windows.Forms.Label
    Friend WithEvents Chk70 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTenpoNM70 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo70 As System.Windows.Forms.Label
    Friend WithEvents Chk69 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTenpoNM69 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo69 As System.Windows.Forms.Label
    Friend WithEvents Chk68 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTenpoNM68 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo68 As System.Windows.Forms.Label
    Friend WithEvents Chk67 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTenpoNM67 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo67 As System.Windows.Forms.Label
    Friend WithEvents Chk66 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTenpoNM66 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo66 As System.Windows.Forms.Label
    Friend WithEvents Chk65 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTenpoNM65 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo65 As System.Windows.Forms.Label
    Friend WithEvents Chk64 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTenpoNM64 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo64 As System.Windows.Forms.Label
    Friend WithEvents Chk63 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTenpoNM63 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo63 As System.Windows.Forms.Label
    Friend WithEvents Chk62 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTenpoNM62 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo62 As System.Windows.Forms.Label
    Friend WithEvents Chk61 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTenpoNM61 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo61 As System.Windows.Forms.Label
    Friend WithEvents Chk60 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTenpoNM60 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo60 As System.Windows.Forms.Label
    Friend WithEvents Chk59 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTenpoNM59 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo59 As System.Windows.Forms.Label
    Friend WithEvents Chk58 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTenpoNM58 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo58 As System.Windows.Forms.Label
    Friend WithEvents Chk57 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTenpoNM57 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo57 As System.Windows.Forms.Label
    Friend WithEvents Chk56 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTenpoNM56 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo56 As System.Windows.Forms.Label
    Friend WithEvents Chk55 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTenpoNM55 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo55 As System.Windows.Forms.Label
    Friend WithEvents Chk54 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTenpoNM54 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo54 As System.Windows.Forms.Label
    Friend WithEvents Chk53 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTenpoNM53 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo53 As System.Windows.Forms.Label
    Friend WithEvents Chk75 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTenpoNM75 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo75 As System.Windows.Forms.Label
    Friend WithEvents Chk52 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTenpoNM52 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo52 As System.Windows.Forms.Label
    Friend WithEvents Chk74 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTenpoNM74 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo74 As System.Windows.Forms.Label
    Friend WithEvents Chk51 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTenpoNM51 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo51 As System.Windows.Forms.Label

    ''' <summary>
    ''' The connection and transaction are Public and live for the life of the form object, so any
    ''' outside caller that uses them depends on the state this class leaves them in.
    ''' </summary>
    Public mcnnMate As OracleConnection
    ''' <summary>
    ''' The reader and command are single fields, so only one query's reader and command can be held
    ''' at a time; a second query started before the first is closed replaces the references.
    ''' </summary>
    Private mdrdMate As OracleDataReader
    Private mcmdMate As OracleCommand
    Public mtrnOracle As OracleTransaction
    ''' <summary>
    ''' The query text is kept as a whole string plus separate main, where and order pieces, so each
    ''' piece can be changed without rebuilding the others.
    ''' </summary>
    Private mstrSQL As String
    Private mstrSQL_Main As String
    Private mstrSQL_Where As String
    Private mstrSQL_Order As String
    Private mdtbKMF As DataTable
    ''' <summary>
    ''' Declared without a size, so it is Nothing until an array is assigned, and indexing it before
    ''' then throws a NullReferenceException.
    ''' </summary>
    Private Fkey As Boolean()
    ''' <summary>
    ''' Starts at 0 until code assigns it.
    ''' </summary>
    Private mintSysDate As Integer
    ''' <summary>
    ''' Each of the three lookups is kept as a code string and a matching Nm string; both start as
    ''' Nothing, so callers must check for that before using them in text or SQL.
    ''' </summary>
    Private mstrBumon As String
    Private mstrMaker As String
    Private mstrClass As String
    Private mstrBumonNm As String
    Private mstrMakerNm As String
    Private mstrClassNm As String

    ''' <summary>
    ''' These codes are 1, 3, 11 and 12, with gaps between them, so they cannot be looped over as a
    ''' range.
    ''' </summary>
    Private Const F終了 As Integer = 1
    Private Const F中止 As Integer = 3
    Private Const F検索 As Integer = 11
    Private Const F実行 As Integer = 12

    ''' <summary>
    ''' C_タイトル is 0 and the seven C_ constants below run from 1 to 7 without gaps, so inserting a
    ''' new one in the middle means renumbering every constant after it.
    ''' </summary>
    Private Const C_タイトル As Integer = 0

    Private Const C_店舗 As Integer = 1
    Private Const C_部門 As Integer = 2
    Private Const C_メーカー As Integer = 3
    Private Const C_クラス As Integer = 4
    Private Const C_登録日付 As Integer = 5
    Private Const C_棚番号 As Integer = 6
    Private Const C_商品名 As Integer = 7

    ''' <summary>
    ''' Starts at 0 until assigned.
    ''' </summary>
    Private mintMax_項目 As Integer

    ''' <summary>
    ''' Public array of 項目 that is Nothing until it is sized, so callers must allocate it before
    ''' reading any element.
    ''' </summary>
    Public gudt項目Data() As 項目

End Class
