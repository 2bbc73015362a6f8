'---------------------------------------------------------------------
' cntFkeyPanel86 : ファンクションキーパネル (796 x 92)
'  F1～F12 のボタンを並べる。見出しと使用可否はフォームが Fkey(n) で設定し、
'  押されたボタンの番号を FkeyClick で知らせる。
'---------------------------------------------------------------------
Namespace Global.cntFkeyPanel86

    Public Class cntFkeyPanel86
        Inherits System.Windows.Forms.UserControl

        Public Event FkeyClick(ByVal intKey As Integer)

        ''' <summary>
        ''' Index 0 is never filled, so each index matches its key number 1 to 12.
        ''' </summary>
        Private ReadOnly mbtnFkey(12) As Button

        Public Sub New()
            Dim intKey As Integer

            ' Each button sits 64 pixels after the previous one, with 10 more between groups of
            ' four. F1 is at x = 6, F4 at 198, F5 at 6 + 256 + 10 = 272, and F12 at 6 + 704 + 20 =
            ' 730.
            For intKey = 1 To 12
                mbtnFkey(intKey) = New Button
                With mbtnFkey(intKey)
                    '4 個ずつ組にして並べる
                    .Location = New Point(6 + (intKey - 1) * 64 + ((intKey - 1) \ 4) * 10, 16)
                    .Size = New Size(60, 60)
                    .Text = "F" & intKey
                    .Tag = intKey
                    .TabStop = False
                    ' Every key starts disabled until the form enables it through Fkey.
                    .Enabled = False
                End With
                AddHandler mbtnFkey(intKey).Click, AddressOf SubFkey_Click
                Controls.Add(mbtnFkey(intKey))
            Next intKey
        End Sub

        Public ReadOnly Property Fkey(ByVal intKey As Integer) As Button
            Get
                ' Index 0 gives Nothing, and an index above 12 throws IndexOutOfRangeException.
                Return mbtnFkey(intKey)
            End Get
        End Property

        Private Sub SubFkey_Click(ByVal sender As Object, ByVal e As EventArgs)
            ' The Tag set in the constructor carries the key number out to the form.
            RaiseEvent FkeyClick(CInt(CType(sender, Button).Tag))
        End Sub

    End Class

End Namespace
