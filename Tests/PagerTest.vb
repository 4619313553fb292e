''' <summary>
''' RensaNo.Pager over the sample's ParentPageData2, filled by its own Add.
''' </summary>
Public Class PagerTest

    ''' <summary>
    ''' _log keeps events and shown rows in call order; _hidden keeps the offset of each slot the
    ''' pager hides.
    ''' </summary>
    Private _log As New List(Of String)
    Private _hidden As New List(Of Long)

    Private Shared Function NewSource(ByVal count As Integer) As ParentPageData2
        Dim source As New ParentPageData2
        ' Titles are T0, T1 and so on, so the title Tn sits at offset n.
        For i As Integer = 0 To count - 1
            Dim child As New ChildPageData2
            child.Title = "T" & i
            source.Add(child)
        Next
        Return source
    End Function

    ' Logs each event and each shown row's title with its offset.
    Private Function NewPager(ByVal data As RensaNo.PageDataInterface) As RensaNo.Pager
        Dim pager As New RensaNo.Pager
        pager.PerPage = 5
        ' Passing Nothing skips SetData, which tests a pager that has no data.
        If data IsNot Nothing Then pager.SetData(data)
        ' The handlers are added before Init so that the display Init performs is logged.
        AddHandler pager.EventBeforeDisplay, Sub(sender, e) _log.Add("before")
        AddHandler pager.EventAfterDisplay, Sub(sender, e) _log.Add("after")
        pager.Init(Sub(row As Object, offset As Long) _log.Add(CType(row, ChildPageData2).Title & "@" & offset),
                   Sub(offset As Long) _hidden.Add(offset))
        Return pager
    End Function

    <Fact>
    Public Sub InitWithoutDataShowsNoRowAndHidesEverySlot()
        Dim pager = NewPager(Nothing)
        Assert.Equal(0, pager.DataCount)
        Assert.Equal({"before", "after"}, _log)
        ' With no data, all five slots, offsets 0 to 4, are hidden.
        Assert.Equal({0L, 1L, 2L, 3L, 4L}, _hidden)
        Assert.False(pager.FirstBtnVisible Or pager.PrevBtnVisible Or pager.NextBtnVisible Or pager.LastBtnVisible)
    End Sub

    <Fact>
    Public Sub PerPageOfZeroOrLessBecomesOne()
        Dim pager As New RensaNo.Pager
        pager.PerPage = 0
        Assert.Equal(1, pager.PerPage)
        pager.PerPage = -3
        Assert.Equal(1, pager.PerPage)
    End Sub

    <Fact>
    Public Sub EventsWrapTheRowsOfEachDisplayOnce()
        Dim pager = NewPager(NewSource(11))
        ' One display gives one before, its rows, then one after.
        Assert.Equal({"before", "T0@0", "T1@1", "T2@2", "T3@3", "T4@4", "after"}, _log)
        _log.Clear()
        pager.LastPage()
        Assert.Equal({"before", "T10@10", "after"}, _log)
        ' Page 3 covers offsets 10 to 14; only offset 10 has a row, so 11 to 14 are hidden, and
        ' page 1 hid nothing before them.
        Assert.Equal({11L, 12L, 13L, 14L}, _hidden)
    End Sub

    <Fact>
    Public Sub PagesStayWithinTheFirstAndLast()
        Dim pager = NewPager(NewSource(11))
        pager.PrevPage()
        Assert.Equal(1, pager.PageNo)
        pager.LastPage()
        pager.NextPage()
        ' OffsetStart and OffsetEnd count from 1, so row offset 10 shows as 11.
        Assert.Equal(3, pager.PageNo)
        Assert.Equal(11, pager.OffsetStart)
        Assert.Equal(11, pager.OffsetEnd)
        ' Page 0 is clamped to 1, and page 9 to the last page, 3.
        pager.JumpPage(0)
        Assert.Equal(1, pager.PageNo)
        pager.JumpPage(9)
        Assert.Equal(3, pager.PageNo)
        Assert.Equal(11, pager.OffsetStart)
    End Sub

    <Fact>
    Public Sub UpdateAfterTheDataShrinksShowsTheNewLastPage()
        Dim pager = NewPager(NewSource(25))
        pager.LastPage()
        pager.SetData(NewSource(3))
        ' The log is cleared after SetData so only what Update shows is compared.
        _log.Clear()
        pager.Update()
        ' 25 records left the pager on page 5; 3 records make one page, so Update moves to page 1
        ' and hides every button.
        Assert.Equal(1, pager.PageNo)
        Assert.Equal({"before", "T0@0", "T1@1", "T2@2", "after"}, _log)
        Assert.Equal({False, False, False, False}, Buttons(pager))
    End Sub

    <Fact>
    Public Sub ButtonsShowOnlyWherePagesLieThatWay()
        Dim pager = NewPager(NewSource(11))
        Assert.Equal({False, False, True, True}, Buttons(pager))
        pager.NextPage()
        Assert.Equal({True, True, True, True}, Buttons(pager))
        pager.NextPage()
        Assert.Equal({True, True, False, False}, Buttons(pager))
    End Sub

    Private Shared Function Buttons(ByVal pager As RensaNo.Pager) As Boolean()
        Return {pager.FirstBtnVisible, pager.PrevBtnVisible, pager.NextBtnVisible, pager.LastBtnVisible}
    End Function

    <Fact>
    Public Sub GetPageDataOutsideTheRowsGivesNothing()
        Dim source As New ParentPageData2
        Assert.Null(source.GetPageData(0))
        source = NewSource(2)
        Assert.Null(source.GetPageData(-1))
        ' Two rows have offsets 0 and 1, so -1 and 2 lie outside them.
        Assert.Null(source.GetPageData(2))
        Assert.Equal("T1", CType(source.GetPageData(1), ChildPageData2).Title)
    End Sub

End Class
