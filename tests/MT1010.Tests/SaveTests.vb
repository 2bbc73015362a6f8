''' <summary>
''' Each test drives the form the way a user would: it loads the DATA rows into a fresh database,
''' types customer 1001, presses F11, changes the DM check boxes, and presses F12. DATA holds three
''' stores of company 1 and one customer. Only store 101 already has a KMFTENPO record, with DMFLG
''' 1. The checks read back the stored KMFTENPO rows, the visible store slots and the enabled
''' function keys, so they cover both the database result and the screen state after a save.
''' </summary>
Public Class SaveTests

    Private Const DATA As String =
        "INSERT INTO TENPO VALUES (1, 101, '本店'); INSERT INTO TENPO VALUES (1, 102, '駅前店');" &
        "INSERT INTO TENPO VALUES (1, 103, '北店');" &
        "INSERT INTO KMF VALUES (1, 1001, '鈴木一郎', NULL, NULL, NULL, NULL, 101, NULL);" &
        "INSERT INTO KMFTENPO VALUES (1, 101, 1001, 1);"

    Private Function FncSearch(ByVal strData As String, Optional ByVal intSyoriTenpo As Integer = 99999) As mFrmMT1010
        Dim frm As mFrmMT1010 = FncOpen(strData, intSyoriTenpo)
        frm.txt顧客番号.Text = "1001"
        SubPress(frm, Keys.F11)
        Return frm
    End Function

    <Fact>
    Public Sub F12_saves_the_checks_and_returns_to_the_start_state()
        Dim frm As mFrmMT1010 = FncSearch(DATA)

        frm.Chk01.Checked = False
        frm.Chk02.Checked = True
        ' Exactly one message box is expected and closed during the save.
        Assert.Equal(1, FncCloseMessages(Sub() SubPress(frm, Keys.F12)))

        Assert.Equal("F1 F3 F11", FncEnabledKeys(frm))
        Assert.Empty(FncSlots(frm))
        '101 は書き換え、102 は追加、チェックのない 103 は記録なし
        Assert.Equal("101:0 102:1", FncRecords(1001))

        frm.txt顧客番号.Text = "1001"
        SubPress(frm, Keys.F11)
        Assert.Equal({"101 本店 False", "102 駅前店 True", "103 北店 False"}, FncSlots(frm))
        frm.Close()
    End Sub

    <Fact>
    Public Sub A_store_outside_the_processing_store_is_left_alone()
        ' Processing store 102 disables slots 1 and 3, so only store 102 can be saved.
        Dim frm As mFrmMT1010 = FncSearch(DATA, 102)

        '他の端末が 101 を書き換えても、102 だけの利用者の F12 は 101 を戻さない
        FncExecute(clsCommDB.CommDB.gstrIni接続, "UPDATE KMFTENPO SET DMFLG = 0 WHERE TENPO = 101")
        frm.Chk02.Checked = True
        FncCloseMessages(Sub() SubPress(frm, Keys.F12))

        ' 101 keeps the 0 written from outside because its slot was skipped.
        Assert.Equal("101:0 102:1", FncRecords(1001))
        frm.Close()
    End Sub

    <Fact>
    Public Sub A_failure_part_way_writes_nothing_and_keeps_the_screen()
        ' The trigger aborts only the insert for store 103. That insert comes after 101's update
        ' and 102's insert in the loop, so the result shows that both earlier writes were rolled
        ' back.
        Dim frm As mFrmMT1010 = FncSearch(DATA &
            "CREATE TRIGGER FAIL103 BEFORE INSERT ON KMFTENPO WHEN NEW.TENPO = 103 BEGIN SELECT RAISE(ABORT, '103'); END;")

        frm.Chk01.Checked = False
        frm.Chk02.Checked = True
        frm.Chk03.Checked = True
        Assert.Equal(1, FncCloseMessages(Sub() SubPress(frm, Keys.F12)))

        Assert.Equal("101:1", FncRecords(1001))
        Assert.Equal({"101 本店 False", "102 駅前店 True", "103 北店 True"}, FncSlots(frm))
        ' F11 stays off and F12 on, because a failed save does not reset the screen.
        Assert.Equal("F1 F3 F12", FncEnabledKeys(frm))
        frm.Close()
    End Sub

End Class
