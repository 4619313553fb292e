''' <summary>
''' Drives a shown Form1 over the sample's 11 records, 5 a page.
''' </summary>
Public Class Form1Test
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from a fresh form on page 1.
    ''' </summary>
    Private _form As New PagerSample.Form1

    Public Sub New()
        ' The form must be shown: a WinForms control reports Visible as False while its form is
        ' hidden, and Row and Links read Visible.
        _form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closes the form after each test so later tests do not see it among the open forms.
        _form.Dispose()
    End Sub

    Private Function Find(ByVal name As String) As Control
        Return _form.GetControlByName(_form, name)
    End Function

    Private Function Header() As String
        ' Rebuilds the header from its three labels; for the first page this gives "11 件中 1 ～ 5
        ' 件表示".
        Return Find("lblDataCount").Text & " 件中 " & Find("lblOffsetStart").Text & " ～ " & Find("lblOffsetEnd").Text & " 件表示"
    End Function

    ' Row n as "date title flag", or Nothing while it is hidden.
    Private Function Row(ByVal n As Integer) As String
        ' Hidden slots give Nothing, so tests can check a short page by comparing Row results with
        ' Nothing.
        If Not Find("lblTitle" & n).Visible Then Return Nothing
        Return Find("lblCreate" & n).Text & " " & Find("lblTitle" & n).Text & " " & Find("lblOpen" & n).Text
    End Function

    ' First, previous, next and last links.
    Private Function Links() As Boolean()
        ' The order first, previous, next, last matches the Boolean arrays the tests compare
        ' against.
        Return {Find("lnkFirst").Visible, Find("lnkPrev").Visible, Find("lnkNext").Visible, Find("lnkLast").Visible}
    End Function

    Private Sub Click(ByVal name As String)
        Dim ctrl = Find(name)
        If TypeOf ctrl Is LinkLabel Then
            Dim link = CType(ctrl, LinkLabel)
            ' LinkLabel has no PerformClick, so its protected OnLinkClicked is called through
            ' reflection with the first link, which raises LinkClicked the same way a user click
            ' does.
            GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        Else
            ' Any control that is not a LinkLabel is taken to be a Button.
            CType(ctrl, Button).PerformClick()
        End If
    End Sub

    ' Clicks, closes the message box that the click opens, and returns its text.
    Private Function ClickForMessage(ByVal name As String) As String
        Dim shown As String = Nothing
        ' The message box is modal and Click does not return until it closes, so a WinForms timer,
        ' which ticks on the UI thread inside the box's message loop, must close it.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       ' Any open form other than _form is taken to be the box;
                                       ' its text comes from a private msgbox_text field.
                                       For Each box As Form In Application.OpenForms
                                           If box IsNot _form Then
                                               shown = box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)
                                               ' Stopping before Close keeps a later tick from
                                               ' running against the closing box, and Exit For
                                               ' leaves OpenForms before Close changes it.
                                               timer.Stop()
                                               box.Close()
                                               Exit For
                                           End If
                                       Next
                                   End Sub
            ' Started before the click because Click blocks until the box is gone; if no box
            ' opens, shown stays Nothing.
            timer.Start()
            Click(name)
        End Using
        Return shown
    End Function

    <Fact>
    Public Sub StartShowsTheFirstFiveRecords()
        Assert.Equal("11 件中 1 ～ 5 件表示", Header())
        Assert.Equal("2009/02/01 ○○ハンドブック ○", Row(1))
        Assert.Equal("2008/11/21 ○○逆引きリファレンス ○", Row(5))
        ' On page 1 only the next and last links show.
        Assert.Equal({False, False, True, True}, Links())
    End Sub

    <Fact>
    Public Sub NextShowsTheFollowingPagesUpToTheLastRecord()
        Click("lnkNext")
        Assert.Equal("11 件中 6 ～ 10 件表示", Header())
        Assert.Equal("2008/11/03 ○○ビギナーズガイド ○", Row(1))
        Click("lnkNext")
        ' With 5 a page, 11 records make 3 pages, and page 3 holds only record 11.
        Assert.Equal("11 件中 11 ～ 11 件表示", Header())
        Assert.Equal("2008/08/21 ○○構築ノウハウ ○", Row(1))
        Assert.Equal({Nothing, Nothing, Nothing, Nothing}, {Row(2), Row(3), Row(4), Row(5)})
        Assert.Equal({True, True, False, False}, Links())
    End Sub

    <Fact>
    Public Sub PreviousStepsBackOnePage()
        ' Last then previous goes from page 3 back to page 2, records 6 to 10.
        Click("lnkLast")
        Click("lnkPrev")
        Assert.Equal("11 件中 6 ～ 10 件表示", Header())
        Assert.Equal("2008/11/03 ○○ビギナーズガイド ○", Row(1))
    End Sub

    <Fact>
    Public Sub FirstGoesBackToTheFirstPage()
        Click("lnkLast")
        Click("lnkFirst")
        Assert.Equal("11 件中 1 ～ 5 件表示", Header())
        Assert.Equal("2009/02/01 ○○ハンドブック ○", Row(1))
        Assert.Equal({False, False, True, True}, Links())
    End Sub

    <Fact>
    Public Sub LastShowsTheLastRecord()
        Click("lnkLast")
        Assert.Equal("11 件中 11 ～ 11 件表示", Header())
        Assert.Equal("2008/08/21 ○○構築ノウハウ ○", Row(1))
        Assert.Null(Row(2))
    End Sub

    <Fact>
    Public Sub JumpGoesToTheNumberedPageAndWarnsOnText()
        Find("txtPageNo").Text = "2"
        Click("btnJump")
        Assert.Equal("11 件中 6 ～ 10 件表示", Header())
        ' Page 9 is past the last page, so the form shows page 3.
        Find("txtPageNo").Text = "9"
        Click("btnJump")
        Assert.Equal("11 件中 11 ～ 11 件表示", Header())
        Find("txtPageNo").Text = "abc"
        ' Text that is not a number gives a warning, and the header shows the page stays the same.
        Assert.Equal("ページ番号は数値を指定して下さい。", ClickForMessage("btnJump"))
        Assert.Equal("11 件中 11 ～ 11 件表示", Header())
    End Sub

    <Fact>
    Public Sub ReloadReturnsToTheFirstPageWithoutDoublingRecords()
        Click("lnkNext")
        Click("btnUpdate")
        ' The count stays 11 after reloading, so the reload did not add the records a second time.
        Assert.Equal("11 件中 1 ～ 5 件表示", Header())
        Assert.Equal("2009/02/01 ○○ハンドブック ○", Row(1))
    End Sub

    <Fact>
    Public Sub EditNamesTheRecordOfItsRow()
        Click("lnkNext")
        ' Row 3 of page 2 is record 8; its edit button names that record's title.
        Assert.Equal("○○実用ガイド を編集します。", ClickForMessage("btnEdit3"))
    End Sub

End Class
