'---------------------------------------------------------------------
' NnsTextBox : 入力テキストボックス
'  NNS_MODE の欄は数字だけを受け付け、NnsSelAll の欄は入った時に全選択する。
'  その他の Nns 項目はデザイナが設定する値を保持する。
'---------------------------------------------------------------------
Namespace Global.NnsTextBox

    Public Class NnsTextBox
        Inherits System.Windows.Forms.TextBox

        Public Enum CHAR_MODE
            HANKAKU_ONLY
        End Enum

        Public Enum USE_MODE
            FREE_MODE
            NNS_MODE
        End Enum

        ''' <summary>
        ''' Of these properties only NnsMode and NnsSelAll are read in this class; the others just
        ''' hold what is set on them.
        ''' </summary>
        Public Property NnsCharMode As CHAR_MODE
        Public Property NnsMode As USE_MODE
        Public Property NnsDecimal As Integer
        Public Property NnsDefault As String
        Public Property NnsErrValue As Boolean
        Public Property NnsExitCheck As Boolean
        Public Property NnsFormat As String
        Public Property NnsMaxByte As Integer
        Public Property NnsMaxValue As Decimal
        Public Property NnsMinValue As Decimal
        Public Property NnsMsg As String
        Public Property NnsNextFocus As Boolean
        Public Property NnsOnlyChar As String
        Public Property NnsSelAll As Boolean
        Public Property Nnsﾏｲﾅｽ As Boolean

        ''' <summary>
        ''' In NNS_MODE, a key that is neither a control character (such as Backspace) nor a digit 0
        ''' to 9 is marked Handled before the base call, so the TextBox drops it. Text pasted in
        ''' does not come through here. In other modes every key is accepted.
        ''' </summary>
        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            If NnsMode = USE_MODE.NNS_MODE AndAlso Not Char.IsControl(e.KeyChar) _
                AndAlso (e.KeyChar < "0"c OrElse e.KeyChar > "9"c) Then
                e.Handled = True
            End If
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            ' The base call runs first, so the whole text is selected after any Enter handlers
            ' have run.
            MyBase.OnEnter(e)
            If NnsSelAll Then
                SelectAll()
            End If
        End Sub

    End Class

End Namespace
