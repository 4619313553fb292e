''' <summary>
''' Splits a row source into fixed-size pages and sends the current page out through two
''' caller-supplied callbacks. SetData stores the source and takes a snapshot of its row count. Init
''' stores the callbacks, moves to page 1 and displays, and it must run before any navigation call
''' because Display invokes the callbacks. Every navigation method follows the same path: it adjusts
''' PageNo, lets SetPageSettings derive the row offsets and button flags from PageNo, PerPage and
''' DataCount, and then calls Display. Display raises the before event, enables each row of the
''' page, disables the empty slots after the data and raises the after event.
''' </summary>
Public Delegate Sub PagerEnableRowOperator(ByVal row As Object, ByVal offset As Long)
Public Delegate Sub PagerDisableRowOperator(ByVal offset As Long)

Public NotInheritable Class Pager

    ' Raised before the rows are displayed.
    Event EventBeforeDisplay(ByVal sender As Object, ByVal e As EventArgs)
    ' Raised after the rows are displayed.
    Event EventAfterDisplay(ByVal sender As Object, ByVal e As EventArgs)

    ' Data

    Private mvarData As PageDataInterface = New PageData()
    Private ReadOnly Property Data() As PageDataInterface
        Get
            Return mvarData
        End Get
    End Property

    ''' <summary>
    ''' Read only in SetData, so a changed source shows its new size only after SetData is called
    ''' again and then Update.
    ''' </summary>
    Private mvarDataCount As Long = 0
    ReadOnly Property DataCount() As Long
        Get
            Return mvarDataCount
        End Get
    End Property

    Private mvarPerPage As Long = 10
    Property PerPage() As Long
        Get
            Return mvarPerPage
        End Get
        Set(ByVal value As Long)
            ' Values of zero or below become 1, which keeps the divisions by PerPage safe; a new
            ' value takes effect only at the next Update or navigation call.
            If (value <= 0) Then
                mvarPerPage = 1
            Else
                mvarPerPage = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Together with mvarOffsetEnd, the 1-based inclusive range of rows on the current page; both
    ''' stay 0 when there is no data, and Display then skips the enable loop.
    ''' </summary>
    Private mvarOffsetStart As Long = 0
    ReadOnly Property OffsetStart() As Long
        Get
            Return mvarOffsetStart
        End Get
    End Property

    Private mvarOffsetEnd As Long = 0
    ReadOnly Property OffsetEnd() As Long
        Get
            Return mvarOffsetEnd
        End Get
    End Property

    Private mvarPageNo As Long = 0
    ReadOnly Property PageNo() As Long
        Get
            Return mvarPageNo
        End Get
    End Property

    Private mvarFirstBtnVisible As Boolean = False
    ReadOnly Property FirstBtnVisible() As Boolean
        Get
            Return mvarFirstBtnVisible
        End Get
    End Property

    Private mvarPrevBtnVisible As Boolean = False
    ReadOnly Property PrevBtnVisible() As Boolean
        Get
            Return mvarPrevBtnVisible
        End Get
    End Property

    Private mvarLastBtnVisible As Boolean = False
    ReadOnly Property LastBtnVisible() As Boolean
        Get
            Return mvarLastBtnVisible
        End Get
    End Property

    Private mvarNextBtnVisible As Boolean = False
    ReadOnly Property NextBtnVisible() As Boolean
        Get
            Return mvarNextBtnVisible
        End Get
    End Property

    Private mvarEnableRowOperator As PagerEnableRowOperator
    Private ReadOnly Property EnableRowOperator() As PagerEnableRowOperator
        Get
            Return mvarEnableRowOperator
        End Get
    End Property

    Private mvarDisableRowOperator As PagerDisableRowOperator
    Private ReadOnly Property DisableRowOperator() As PagerDisableRowOperator
        Get
            Return mvarDisableRowOperator
        End Get
    End Property

    ' Events
    Sub OnBeforeDisplay(ByVal sender As Object, ByVal e As EventArgs) Handles Me.EventBeforeDisplay
    End Sub
    Sub OnAfterDisplay(ByVal sender As Object, ByVal e As EventArgs) Handles Me.EventAfterDisplay
    End Sub

    ' Methods

    Sub SetData(ByVal data As PageDataInterface)
        Try
            mvarData = data
            ' The count is read once here; the Pager never calls ReadPageData, so the source must
            ' be loaded beforehand.
            mvarDataCount = data.PageDataCount()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Sub Init(ByVal enable_op As PagerEnableRowOperator, ByVal disable_op As PagerDisableRowOperator)
        mvarPageNo = 1
        mvarEnableRowOperator = enable_op
        mvarDisableRowOperator = disable_op
        SetPageSettings()
        Display()
    End Sub

    Sub Update()
        SetPageSettings()
        Display()
    End Sub

    Sub JumpPage(ByVal page_no As Long)
        If (page_no <= 0) Then
            mvarPageNo = 1
        ElseIf (page_no > Math.Ceiling(mvarDataCount / mvarPerPage)) Then
            mvarPageNo = CLng(Math.Ceiling(mvarDataCount / mvarPerPage))
        Else
            mvarPageNo = page_no
        End If
        SetPageSettings()
        Display()
    End Sub

    Sub FirstPage()
        mvarPageNo = 1
        SetPageSettings()
        Display()
    End Sub

    Sub PrevPage()
        If mvarPageNo > 1 Then
            mvarPageNo -= 1
        Else
            mvarPageNo = 1
        End If
        SetPageSettings()
        Display()
    End Sub

    Sub LastPage()
        ' Same page-count formula as JumpPage; with 25 rows at 10 per page this is page 3.
        mvarPageNo = CLng(Math.Ceiling(mvarDataCount / mvarPerPage))
        SetPageSettings()
        Display()
    End Sub

    Sub NextPage()
        ' Unchecked here; SetPageSettings goes to the last page if the page starts past existing rows.
        mvarPageNo += 1
        SetPageSettings()
        Display()
    End Sub

    ' Display
    Private Sub Display()
        RaiseEvent EventBeforeDisplay(Me, New System.EventArgs)

        ' Offsets are 1-based, but callbacks receive zero-based absolute indices: page 3 of 25
        ' rows at 10 per page enables indices 20 to 24.
        If mvarOffsetStart > 0 Then
            Dim i As Long
            For i = mvarOffsetStart To mvarOffsetEnd
                mvarEnableRowOperator(mvarData.GetPageData(i - 1), i - 1)
            Next i
        End If

        ' Slots of the page beyond the data are disabled by zero-based offset; in the same
        ' example, offsets 25 to 29.
        If (mvarPageNo * mvarPerPage) > mvarDataCount Then
            Dim i As Long
            For i = mvarDataCount + 1 To (mvarPageNo * mvarPerPage)
                mvarDisableRowOperator(i - 1)
            Next i
        End If

        RaiseEvent EventAfterDisplay(Me, New System.EventArgs)
    End Sub

    ' Settings
    Private Sub SetPageSettings()
        If (mvarDataCount <= 0) Then
            mvarOffsetStart = 0
            mvarOffsetEnd = 0
        Else
            ' First row of the page: (3 × 10) − 10 + 1 = 21.
            mvarOffsetStart = (mvarPageNo * mvarPerPage) - mvarPerPage + 1

            ' Past the data, e.g. after NextPage on the last page or Update on shrunk data; go to the last page.
            If (mvarOffsetStart > mvarDataCount) Then
                mvarPageNo = CLng(Math.Ceiling(mvarDataCount / mvarPerPage))
                mvarOffsetStart = (mvarPageNo * mvarPerPage) - mvarPerPage + 1
            End If

            ' The page end is capped at DataCount, so the last partial page ends at 25, not 30.
            If ((mvarPageNo * mvarPerPage) <= mvarDataCount) Then
                mvarOffsetEnd = mvarPageNo * mvarPerPage
            Else
                mvarOffsetEnd = mvarDataCount
            End If
        End If

        mvarFirstBtnVisible = False
        ' Shown when the start is past PerPage, which happens on any page after the first; for
        ' page 3, 10 < 21.
        If mvarPerPage < mvarOffsetStart Then
            mvarFirstBtnVisible = True
        End If

        mvarPrevBtnVisible = False
        If mvarPerPage < mvarOffsetStart Then
            mvarPrevBtnVisible = True
        End If

        mvarLastBtnVisible = False
        ' Shown while rows remain beyond the page's full end; for page 3 of 25 rows, 30 < 25
        ' fails, so Last and Next are hidden.
        If (mvarPageNo * mvarPerPage) < mvarDataCount Then
            mvarLastBtnVisible = True
        End If

        mvarNextBtnVisible = False
        If (mvarPageNo * mvarPerPage) < mvarDataCount Then
            mvarNextBtnVisible = True
        End If

        ' Past the end; steps back, after the buttons were set.
        If mvarOffsetStart > mvarOffsetEnd Then
            ' OffsetEnd and the four button flags keep the values computed above; only the page
            ' number and start move back.
            mvarPageNo -= 1
            mvarOffsetStart = (mvarPageNo * mvarPerPage) - mvarPerPage + 1
        End If
    End Sub

End Class
