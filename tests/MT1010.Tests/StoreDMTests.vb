''' <summary>
''' Covers the start state, the digit-only filter on txt顧客番号 and Sub顧客店舗DM_取得, which fills at most
''' 75 store slots with the company's stores and the customer's DM checks. STORES inserts stores out
''' of order and adds a company 2 store, so both the slot order and the company filter show in the
''' results.
''' </summary>
Public Class StoreDMTests

    Private Const STORES As String =
        "INSERT INTO TENPO VALUES (1, 102, '駅前店'); INSERT INTO TENPO VALUES (1, 101, '本店');" &
        "INSERT INTO TENPO VALUES (1, 103, '北店'); INSERT INTO TENPO VALUES (2, 201, '他社店');" &
        "INSERT INTO KMFTENPO VALUES (1, 101, 1001, 1); INSERT INTO KMFTENPO VALUES (1, 102, 1001, 0);" &
        "INSERT INTO KMFTENPO VALUES (1, 103, 1002, 1);"

    <Fact>
    Public Sub Opens_in_the_start_state_and_F1_ends()
        Dim frm As mFrmMT1010 = FncOpen(STORES)

        Assert.Equal("F1 F3 F11", FncEnabledKeys(frm))
        Assert.Equal("F12" & vbCrLf & "実行", frm.CntFP.Fkey(12).Text)
        Assert.Empty(FncSlots(frm))
        Assert.Equal("", frm.txt店舗.Text)
        Assert.False(frm.txt顧客番号.ReadOnly)
        Assert.Same(frm.txt顧客番号, frm.ActiveControl)

        SubPress(frm, Keys.F1)
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub The_customer_number_takes_digits_only()
        Dim frm As mFrmMT1010 = FncOpen("")
        ' Calls the protected OnKeyPress through reflection so the box's KeyPress handlers run;
        ' True means the character was let through rather than marked Handled.
        Dim fncTyped = Function(txt As TextBox, chrKey As Char) As Boolean
                           Dim e As New KeyPressEventArgs(chrKey)
                           GetType(TextBox).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(txt, {e})
                           Return Not e.Handled
                       End Function

        Assert.True(fncTyped(frm.txt顧客番号, "7"c))
        Assert.False(fncTyped(frm.txt顧客番号, "a"c))
        Assert.False(fncTyped(frm.txt顧客番号, "-"c))
        ' txt名前 accepts letters, so the filter belongs to txt顧客番号 alone.
        Assert.True(fncTyped(frm.txt名前, "a"c))
        frm.Close()
    End Sub

    <Fact>
    Public Sub Lookup_lists_the_company_stores_with_the_customer_DM_checks()
        '104 は店舗名なし (Oracle では空文字も NULL)
        Dim frm As mFrmMT1010 = FncOpen(STORES & "INSERT INTO TENPO VALUES (1, 104, NULL);")

        frm.txt顧客番号.Text = "1001"
        frm.Sub顧客店舗DM_取得()

        ' The NULL store name shows as an empty label, which leaves two spaces in its entry; 102
        ' is unchecked because its flag row holds 0.
        Assert.Equal({"101 本店 True", "102 駅前店 False", "103 北店 False", "104  False"}, FncSlots(frm))
        Assert.Equal("F1 F3 F12", FncEnabledKeys(frm))
        frm.Close()
    End Sub

    <Fact>
    Public Sub More_than_75_stores_show_75()
        Dim strSQL As String = ""
        Dim intNo As Integer
        For intNo = 1 To 80
            strSQL &= "INSERT INTO TENPO VALUES (1, " & intNo & ", '店" & intNo & "');"
        Next intNo
        Dim frm As mFrmMT1010 = FncOpen(strSQL)

        frm.txt顧客番号.Text = "1"
        frm.Sub顧客店舗DM_取得()

        Dim lst As List(Of String) = FncSlots(frm)
        Assert.Equal(75, lst.Count)
        ' Stores 76 to 80 are dropped, and slot 75 holds store 75 unchecked because customer 1 has
        ' no flag rows.
        Assert.Equal("75 店75 False", lst(74))
        frm.Close()
    End Sub

    <Fact>
    Public Sub A_processing_store_leaves_only_its_own_slot_enabled()
        Dim frm As mFrmMT1010 = FncOpen(STORES, 102)

        frm.txt顧客番号.Text = "1001"
        frm.Sub顧客店舗DM_取得()

        ' Store 102 sorts into slot 2, so only its check box stays enabled, while the other slots'
        ' boxes and names are disabled.
        Assert.False(frm.Chk01.Enabled)
        Assert.True(frm.Chk02.Enabled)
        Assert.False(frm.Chk03.Enabled)
        Assert.False(frm.lblTenpoNM03.Enabled)
        frm.Close()
    End Sub

    <Fact>
    Public Sub A_second_lookup_replaces_the_first_list()
        Dim frm As mFrmMT1010 = FncOpen(STORES)

        frm.txt顧客番号.Text = "1001"
        frm.Sub顧客店舗DM_取得()
        frm.txt顧客番号.Text = "1002"
        frm.Sub顧客店舗DM_取得()

        Assert.Equal({"101 本店 False", "102 駅前店 False", "103 北店 True"}, FncSlots(frm))
        ' gdtbMain holds 3 rows rather than 6, so each lookup clears the table before it fills it.
        Assert.Equal(3, gdtbMain.Rows.Count)
        frm.Close()
    End Sub

End Class
