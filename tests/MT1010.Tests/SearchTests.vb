''' <summary>
''' Drives the customer search on mFrmMT1010 with F11 and F3 against a small database that FncOpen
''' builds from DATA, then reads the screen back through FncSlots and FncEnabledKeys. Each test
''' opens its own form on fresh data and closes it, so no state carries from one test to the next.
''' </summary>
Public Class SearchTests

    ''' <summary>
    ''' Company 1 has two stores and one staff member. Customer 1001 has every field set and a DM
    ''' flag only for store 102, 1002 has NULL store and staff, and 2001 is under company 2, which
    ''' the company 1 form never finds.
    ''' </summary>
    Private Const DATA As String =
        "INSERT INTO TENPO VALUES (1, 101, '本店'); INSERT INTO TENPO VALUES (1, 102, '駅前店');" &
        "INSERT INTO TANTO VALUES (1, 7, '山田');" &
        "INSERT INTO KMF VALUES (1, 1001, '鈴木一郎', '100-0001', '東京都千代田区1', '03-1111-2222', '090-1111-2222', 102, 7);" &
        "INSERT INTO KMF VALUES (1, 1002, '佐藤花子', NULL, NULL, NULL, NULL, NULL, NULL);" &
        "INSERT INTO KMF VALUES (2, 2001, '他社客', NULL, NULL, NULL, NULL, NULL, NULL);" &
        "INSERT INTO KMFTENPO VALUES (1, 102, 1001, 1);"

    <Fact>
    Public Sub F11_shows_the_customer_and_the_store_DM_list()
        Dim frm As mFrmMT1010 = FncOpen(DATA)

        frm.txt顧客番号.Text = "1001"
        SubPress(frm, Keys.F11)

        Assert.Equal({"鈴木一郎", "100-0001", "東京都千代田区1", "03-1111-2222", "090-1111-2222", "102", "駅前店", "7", "山田"},
                     {frm.txt名前.Text, frm.txt郵便.Text, frm.txt住所.Text, frm.txt電話.Text, frm.txt携帯.Text,
                      frm.txt店舗.Text, frm.lbl店舗名称.Text, frm.txt担当者.Text, frm.lbl担当者名称.Text})
        Assert.True(frm.txt顧客番号.ReadOnly)
        ' Slots follow store code order, and only 102 is checked because KMFTENPO holds the single
        ' flag-1 row for store 102.
        Assert.Equal({"101 本店 False", "102 駅前店 True"}, FncSlots(frm))
        ' After a load F11 is disabled, which is why the second press below leaves the first
        ' customer on screen.
        Assert.Equal("F1 F3 F12", FncEnabledKeys(frm))

        'F11 は切れている : 押しても読み直さない
        frm.txt顧客番号.Text = "1002"
        SubPress(frm, Keys.F11)
        Assert.Equal("鈴木一郎", frm.txt名前.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub A_customer_without_store_or_staff_shows_blanks()
        Dim frm As mFrmMT1010 = FncOpen(DATA)

        frm.txt顧客番号.Text = "1002"
        SubPress(frm, Keys.F11)

        Assert.Equal("佐藤花子", frm.txt名前.Text)
        Assert.Equal("", frm.lbl店舗名称.Text)
        Assert.Equal("", frm.lbl担当者名称.Text)
        Assert.Equal(2, FncSlots(frm).Count)
        frm.Close()
    End Sub

    <Theory>
    <InlineData("")>
    <InlineData("2001")>
    <InlineData("A1001")>
    Public Sub A_blank_or_unknown_number_shows_a_message_and_loads_nothing(ByVal strCD As String)
        Dim frm As mFrmMT1010 = FncOpen(DATA)

        '貼り付けは数字だけの制限を通らない
        frm.txt顧客番号.Paste(strCD)
        ' An empty number, another company's number and non-digits each raise exactly one message,
        ' which FncCloseMessages closes and counts.
        Assert.Equal(1, FncCloseMessages(Sub() SubPress(frm, Keys.F11)))

        Assert.Equal("", frm.txt名前.Text)
        Assert.Empty(FncSlots(frm))
        Assert.False(frm.txt顧客番号.ReadOnly)
        Assert.Equal("F1 F3 F11", FncEnabledKeys(frm))
        frm.Close()
    End Sub

    <Fact>
    Public Sub F3_on_its_button_returns_to_the_start_state()
        Dim frm As mFrmMT1010 = FncOpen(DATA, 101)

        frm.txt顧客番号.Text = "1001"
        SubPress(frm, Keys.F11)
        frm.CntFP.Fkey(3).PerformClick()

        Assert.Equal("", frm.txt顧客番号.Text)
        Assert.Equal("", frm.txt名前.Text)
        Assert.Equal("", frm.lbl担当者名称.Text)
        Assert.Empty(FncSlots(frm))
        ' With processing store 101 the load leaves only slot 1 enabled, so an enabled slot 2
        ' shows that F3 undid that as well.
        Assert.True(frm.Chk02.Enabled)
        Assert.False(frm.txt顧客番号.ReadOnly)
        Assert.Same(frm.txt顧客番号, frm.ActiveControl)
        Assert.Equal("F1 F3 F11", FncEnabledKeys(frm))
        frm.Close()
    End Sub

End Class
