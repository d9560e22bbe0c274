''' <summary>Form3's notes for a day, 新規作成 and 閉じる.</summary>
Public Class ScheduleTests
    Inherits ProgramTest

    ''' <summary>
    ''' Dates are stored as text in the form "yyyy-MM-dd 00:00:00", so the day is matched that way;
    ''' returns the note and its colour.
    ''' </summary>
    Private Function NoteOf(day As String) As DataTable
        Return Query("SELECT テキスト, 背景色 FROM スケジュール WHERE 日付 = '" & day & " 00:00:00'")
    End Function

    <Fact>
    Public Sub NoteSavedWithShiftEnterStaysAfterRestartAndIsDeleted()
        ' 2026/12/1 is a Tuesday, the third cell, so day d sits in cell d + 2 and lbl10 is the
        ' 8th.
        gdatDate = #12/1/2026#
        Dim main = StartProgram()
        ' The right press chooses 12/8; MenuInput then swaps lblToday for the txtToday editor and
        ' the colour panel.
        Press(main.lbl10, MouseButtons.Right)
        main.MenuInput.PerformClick()
        Assert.True(main.txtToday.Visible)
        Assert.True(main.pnlColor.Visible)
        Assert.False(main.lblToday.Visible)
        main.txtToday.Text = "歯医者 10時"
        main.btnColor3.PerformClick()
        ' Enter alone saves nothing; Shift+Enter saves the text with the chosen colour and closes
        ' the editor.
        Key(main.txtToday, Keys.Enter)
        Assert.Equal(0, NoteOf("2026-12-08").Rows.Count)
        Key(main.txtToday, Keys.Enter Or Keys.Shift)
        Assert.Equal("歯医者 10時", NoteOf("2026-12-08").Rows(0)(0))
        ' The colour is stored as the ARGB integer of the chosen button's BackColor.
        Assert.Equal(main.btnColor3.BackColor.ToArgb, CInt(NoteOf("2026-12-08").Rows(0)(1)))
        Assert.Equal("歯医者 10時", main.lbl10.Text)
        Assert.Equal("歯医者 10時", main.lblToday.Text)
        Assert.False(main.txtToday.Visible)

        ' btnClose disposes the calendar, so StartProgram builds a new one, which reads the note
        ' back from the database; gdatDate still holds 12/8.
        main.btnClose.PerformClick()
        Assert.True(main.IsDisposed)
        main = StartProgram()
        Assert.Equal("歯医者 10時", main.lbl10.Text)
        Assert.Equal(main.btnColor3.BackColor, main.lbl10.BackColor)

        ' The answer is queued before the menu, so the timer gives Yes to the confirmation the
        ' menu shows.
        Answer(DialogResult.Yes)
        main.MenuDelete.PerformClick()
        Assert.Equal("削除しますか?", Said.Last())
        Assert.Equal(0, NoteOf("2026-12-08").Rows.Count)
        Assert.Equal("", main.lbl10.Text)
    End Sub

    <Fact>
    Public Sub EditorEscapesUnsavedAndAnEmptyNoteEmptiesTheDay()
        Sql("INSERT INTO スケジュール VALUES ('2026-12-08 00:00:00', '買い物', -1)")
        gdatDate = #12/8/2026#
        Dim main = StartProgram()
        ' gdatDate is already 12/8, so the editor opens on that day without a press.
        main.MenuInput.PerformClick()
        main.txtToday.Text = "映画"
        ' Escape closes the editor and drops the typed text; the stored note stays.
        Key(main.txtToday, Keys.Escape)
        Assert.False(main.txtToday.Visible)
        Assert.Equal("買い物", main.lblToday.Text)
        Assert.Equal("買い物", NoteOf("2026-12-08").Rows(0)(0))

        main.MenuInput.PerformClick()
        main.txtToday.Text = ""
        ' Saving an empty note keeps the row, now with empty text, rather than removing it.
        Key(main.txtToday, Keys.Enter Or Keys.Shift)
        Assert.Equal("", NoteOf("2026-12-08").Rows(0)(0))
        Assert.Equal("", main.lbl10.Text)
    End Sub

    <Fact>
    Public Sub DeleteAsksFirstAndSaysWhenThereIsNothing()
        ' The note is on 12/8 but 12/9 is chosen, so delete only reports that there is nothing to
        ' delete and asks no question.
        Sql("INSERT INTO スケジュール VALUES ('2026-12-08 00:00:00', '買い物', -1)")
        gdatDate = #12/9/2026#
        Dim main = StartProgram()
        main.MenuDelete.PerformClick()
        Assert.Equal("削除するスケジュールがありません", Said.Last())

        Press(main.lbl10)
        ' Answering No keeps both the stored note and its label.
        Answer(DialogResult.No)
        main.MenuDelete.PerformClick()
        Assert.Equal("削除しますか?", Said.Last())
        Assert.Equal("買い物", NoteOf("2026-12-08").Rows(0)(0))
        Assert.Equal("買い物", main.lbl10.Text)
    End Sub

    <Fact>
    Public Sub NewBookAfterYesResetsTheDataAndSeedsTheHolidays()
        ' Puts data into each table that a new book resets.
        Sql("INSERT INTO スケジュール VALUES ('2026-12-08 00:00:00', '買い物', -1);" &
            "INSERT INTO 支出金額 VALUES (1, 1, '2026-12-08 00:00:00', 500, 1, NULL);" &
            "INSERT INTO 残高 VALUES ('2026-12-08 00:00:00', 10000, 0, 0);" &
            "UPDATE 予算 SET 予算 = 30000 WHERE 支出コード = 1; UPDATE 銀行 SET 銀行名 = 'みずほ' WHERE 銀行コード = 1;" &
            "UPDATE 推移グラフ項目 SET 支出コード = 1, 支出明細コード = 1 WHERE no = 5")
        gdatDate = #12/8/2026#
        Dim main = StartProgram()
        ' Answering No leaves everything in place.
        Answer(DialogResult.No)
        main.btnNew.PerformClick()
        Assert.Equal(1, Query("SELECT * FROM 支出金額").Rows.Count)

        Answer(DialogResult.Yes)
        main.btnNew.PerformClick()
        ' Yes empties 支出金額 and 残高, brings the budget sum to 0, resets bank names to 銀行n, sets
        ' graph item 5 to NULL, and leaves スケジュール with 52 holiday rows from 2014, so the 12/8 note
        ' is gone.
        Assert.Equal("現在のデータはすべて消去されます。よろしいですか", Said.Last())
        Assert.Equal(0, Query("SELECT * FROM 支出金額").Rows.Count + Query("SELECT * FROM 残高").Rows.Count)
        Assert.Equal(0, CInt(Query("SELECT SUM(予算) FROM 予算").Rows(0)(0)))
        Assert.Equal("銀行1", Query("SELECT 銀行名 FROM 銀行 WHERE 銀行コード = 1").Rows(0)(0))
        Assert.True(IsDBNull(Query("SELECT 支出コード FROM 推移グラフ項目 WHERE no = 5").Rows(0)(0)))
        Assert.Equal("元日", Query("SELECT テキスト FROM スケジュール WHERE 日付 = '2014-01-01 00:00:00'").Rows(0)(0))
        Assert.Equal(52, Query("SELECT * FROM スケジュール").Rows.Count)
        Assert.Equal("", main.lbl10.Text)
    End Sub
End Class
