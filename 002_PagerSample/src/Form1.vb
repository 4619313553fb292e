' Drives a five-row paged list through a pager object. On load it gathers the numbered row
' controls into arrays by reflection, sets the pager's page size and display event handlers, then
' loads data into it. The pager gets two row callbacks: OnEnableRow fills one row slot from a data
' row, and OnDisableRow hides a slot; both pick the slot as offset Mod CON_PER_PAGES. The
' before-display handler hides and suspends the row panel and records an offset base, and the
' after-display handler shows the counts and resumes the panel, so the two work as a pair around
' each page. Each edit button adds its Tag to the stored base to get back a data offset and
' re-read its row.
Imports System.Reflection

Public Class Form1

    '===================================================================================================
    ' メンバー宣言
    '===================================================================================================
    Private _pager As New RensaNo.Pager                     'Pagerオブジェクト
    ''' <summary>
    ''' UpdatePage reloads this object and hands it to the pager, and btnEdit1_Click also reads rows
    ''' from it directly by offset, so both the display and the edit path depend on the same loaded
    ''' data.
    ''' </summary>
    Private _page_data As New ParentPageData2               '親データクラス(Pagerに渡すデータクラス)
    ''' <summary>
    ''' A single reused holder: OnEnableRow and btnEdit1_Click each overwrite it with SetPageData
    ''' before reading Create, Title or Open, so its values describe only the row most recently set.
    ''' </summary>
    Private _child_data As New ChildPageData2               '子データクラス(Pagerから受け取ったデータを子データクラスに設定して処理する)
    ''' <summary>
    ''' The designer builds exactly five rows, and OnEnableRow and OnDisableRow take the row slot as
    ''' the offset Mod this value. It must stay equal to the designer's rows, or rows are missed or
    ''' indexing goes past the arrays.
    ''' </summary>
    Private Const CON_PER_PAGES As Integer = 5              '1ページあたりの最大表示数

    '===================================================================================================
    ' リスト宣言
    '===================================================================================================
    Private _list_create() As Label
    ''' <summary>
    ''' Each array holds the controls that share a name prefix with suffixes 1, 2, 3 and so on, in
    ''' suffix order, so index 0 is the first on-screen row; Form1_Load fills them and the row
    ''' callbacks index them by slot.
    ''' </summary>
    Private _list_title() As Label
    Private _list_open() As Label
    ''' <summary>
    ''' The edit buttons also carry their slot number in Tag, which Form1_Load sets.
    ''' </summary>
    Private _list_edit() As Button

    '===================================================================================================
    ' Form1_Load
    '===================================================================================================
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '--------------------------------------------------------------------------------------------------
        ' 各コントロールのリストを取得する。(GetControlListメソッドについては、後述)
        '--------------------------------------------------------------------------------------------------
        _list_create = GetControlList(Me, "lblCreate")
        ' GetControlList returns Nothing when no control named with the prefix and 1 exists. Each
        ' array needs at least CON_PER_PAGES entries, because the Tag loop below and the row
        ' callbacks index slots 0 through 4.
        _list_title = GetControlList(Me, "lblTitle")
        _list_open = GetControlList(Me, "lblOpen")
        _list_edit = GetControlList(Me, "btnEdit")

        '--------------------------------------------------------------------------------------------------
        ' 編集ボタンにオフセットを設定する。
        '--------------------------------------------------------------------------------------------------
        For i As Integer = 0 To CON_PER_PAGES - 1
            ' Tag holds the zero-based slot, for example 2 on btnEdit3, which btnEdit1_Click adds
            ' to the stored offset base to find the row the button stands beside.
            _list_edit(i).Tag = i
        Next

        '--------------------------------------------------------------------------------------------------
        ' 1ページあたりの表示数を設定する。
        '--------------------------------------------------------------------------------------------------
        _pager.PerPage = CON_PER_PAGES

        '--------------------------------------------------------------------------------------------------
        ' 表示指示イベントを取得する。
        '--------------------------------------------------------------------------------------------------
        AddHandler _pager.EventBeforeDisplay, AddressOf OnBeforeDisplay  '表示前イベント
        ' The page size and both handlers are set before UpdatePage, so any display work the first
        ' Init starts already uses five rows and reaches these handlers.
        AddHandler _pager.EventAfterDisplay, AddressOf OnAfterDisplay    '表示後イベント

        '--------------------------------------------------------------------------------------------------
        ' ページパラメータを設定する。
        '--------------------------------------------------------------------------------------------------
        UpdatePage()

    End Sub

    '===================================================================================================
    ' Form1_Disposed
    '===================================================================================================
    Private Sub Form1_Disposed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Disposed

        '--------------------------------------------------------------------------------------------------
        ' 表示指示イベントを解放する。
        '--------------------------------------------------------------------------------------------------
        RemoveHandler _pager.EventBeforeDisplay, AddressOf OnBeforeDisplay  '表示前イベント
        ' These match the two AddHandler calls in Form1_Load and detach the same methods, so the
        ' pager stops raising into the disposed form.
        RemoveHandler _pager.EventAfterDisplay, AddressOf OnAfterDisplay    '表示後イベント

    End Sub

    '===================================================================================================
    ' UpdatePage
    '===================================================================================================
    Public Sub UpdatePage()

        '--------------------------------------------------------------------------------------------------
        ' データを取得し、Pagerに送る。
        '--------------------------------------------------------------------------------------------------
        _page_data.ReadPageData()
        ' Data is read again on every call, which is why btnUpdate_Click reuses this method to
        ' show changes in the source. If SetData throws, only a warning is shown and Init below
        ' still runs.
        Try
            _pager.SetData(_page_data)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

        '--------------------------------------------------------------------------------------------------
        ' Pagerの初期処理を行う。
        '--------------------------------------------------------------------------------------------------
        _pager.Init(New RensaNo.PagerEnableRowOperator(AddressOf OnEnableRow), New RensaNo.PagerDisableRowOperator(AddressOf OnDisableRow))

    End Sub

    '===================================================================================================
    ' OnEnableRow
    '===================================================================================================
    Private Sub OnEnableRow(ByVal row As Object, ByVal offset As Long)

        '--------------------------------------------------------------------------------------------------
        ' 表示インデックスを取得する。
        '--------------------------------------------------------------------------------------------------
        Dim index As Long = offset Mod CON_PER_PAGES

        '--------------------------------------------------------------------------------------------------
        ' 該当行のデータを子データクラスに取得する。
        '--------------------------------------------------------------------------------------------------
        _child_data.SetPageData(row)

        '--------------------------------------------------------------------------------------------------
        ' 該当行のボタンコントロール設定を行う。
        '--------------------------------------------------------------------------------------------------
        pnlMeisai.RowCount += 1
        ' The slot is offset Mod CON_PER_PAGES. For example, offset 7 fills index 2, the third row.
        ' A page's rows land in slots 0 to 4 only when the page starts at a multiple of 5.
        _list_create(index).Visible = True
        ' Every control in the slot is both shown and enabled, reversing exactly what OnDisableRow
        ' sets for the same slot.
        _list_create(index).Enabled = True
        ' The text comes from _child_data, which SetPageData above has just loaded from this row,
        ' so the three labels in the slot describe the same record.
        _list_create(index).Text = _child_data.Create
        _list_title(index).Visible = True
        _list_title(index).Enabled = True
        _list_title(index).Text = _child_data.Title
        _list_open(index).Visible = True
        _list_open(index).Enabled = True
        _list_open(index).Text = _child_data.Open
        ' No caption is set on the edit button here; only its Tag ties it to the row.
        _list_edit(index).Visible = True
        _list_edit(index).Enabled = True

    End Sub

    '===================================================================================================
    ' OnDisableRow
    '===================================================================================================
    Private Sub OnDisableRow(ByVal offset As Long)

        '--------------------------------------------------------------------------------------------------
        ' 表示インデックスを取得する。
        '--------------------------------------------------------------------------------------------------
        Dim index As Long = offset Mod CON_PER_PAGES

        '--------------------------------------------------------------------------------------------------
        ' 該当行のボタンコントロール設定を行う。
        '--------------------------------------------------------------------------------------------------
        _list_create(index).Visible = False
        ' Slots are only hidden and disabled, never removed, so the arrays keep their five entries
        ' and OnEnableRow can refill the same slot on a later page.
        _list_create(index).Enabled = False
        _list_title(index).Visible = False
        _list_title(index).Enabled = False
        _list_open(index).Visible = False
        _list_open(index).Enabled = False
        _list_edit(index).Visible = False
        _list_edit(index).Enabled = False

    End Sub

    '===================================================================================================
    ' OnBeforeDisplay
    '===================================================================================================
    Private Sub OnBeforeDisplay(ByVal sender As Object, ByVal e As System.EventArgs)

        '--------------------------------------------------------------------------------------------------
        ' Pagerの操作ボタンの表示・非表示を行う。
        '--------------------------------------------------------------------------------------------------
        lnkFirst.Visible = sender.FirstBtnVisible
        ' sender is late-bound, so these property reads resolve at run time against the object
        ' that raised the event, and each link's visibility mirrors the matching flag. The base
        ' stored next is OffsetStart minus one: with OffsetStart 6 the base is 5, so btnEdit3 (Tag
        ' 2) resolves to offset 7, the offset OnEnableRow put in slot 2.
        lnkPrev.Visible = sender.PrevBtnVisible
        lnkLast.Visible = sender.LastBtnVisible
        lnkNext.Visible = sender.NextBtnVisible

        '--------------------------------------------------------------------------------------------------
        ' オフセットの基準を設定する。
        '--------------------------------------------------------------------------------------------------
        lblOffsetBase.Text = _pager.OffsetStart - 1

        '--------------------------------------------------------------------------------------------------
        ' 前のページのデータを破棄する。
        '--------------------------------------------------------------------------------------------------
        pnlMeisai.SuspendLayout()
        ' SuspendLayout and hiding the panel keep rows from being redrawn while the slots change.
        ' OnAfterDisplay makes the matching Visible = True and ResumeLayout calls, so an after
        ' event must follow each before event or the panel stays hidden.
        pnlMeisai.Visible = False
        pnlMeisai.VerticalScroll.Value = 0
        ' RowCount goes back to zero and OnEnableRow adds one per filled row, so after a page it
        ' equals the rows shown on it; the scroll position is also reset to the top.
        pnlMeisai.RowCount = 0

    End Sub

    '===================================================================================================
    ' OnAfterDisplay
    '===================================================================================================
    Private Sub OnAfterDisplay(ByVal sender As Object, ByVal e As System.EventArgs)

        '--------------------------------------------------------------------------------------------------
        ' Pagerの件情報を表示する。
        '--------------------------------------------------------------------------------------------------
        Me.lblDataCount.Text = _pager.DataCount
        ' The labels show the pager's total count and offset range as they stand when this event
        ' is raised.
        Me.lblOffsetStart.Text = _pager.OffsetStart
        Me.lblOffsetEnd.Text = _pager.OffsetEnd

        '--------------------------------------------------------------------------------------------------
        ' 表示を再開する。
        '--------------------------------------------------------------------------------------------------
        pnlMeisai.Visible = True
        ' ResumeLayout applies the layout for all the slot changes at once, after the panel is
        ' visible again.
        pnlMeisai.ResumeLayout()

    End Sub

    '===================================================================================================
    ' lnkNext_LinkClicked
    '===================================================================================================
    Private Sub lnkNext_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkNext.LinkClicked

        '--------------------------------------------------------------------------------------------------
        ' 次のページを表示する。
        '--------------------------------------------------------------------------------------------------
        _pager.NextPage()

    End Sub

    '===================================================================================================
    ' lnkPrev_LinkClicked
    '===================================================================================================
    Private Sub lnkPrev_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPrev.LinkClicked

        '--------------------------------------------------------------------------------------------------
        ' 前のページを表示する。
        '--------------------------------------------------------------------------------------------------
        _pager.PrevPage()

    End Sub

    '===================================================================================================
    ' lnkFirst_LinkClicked
    '===================================================================================================
    Private Sub lnkFirst_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkFirst.LinkClicked

        '--------------------------------------------------------------------------------------------------
        ' 最初のページを表示する。
        '--------------------------------------------------------------------------------------------------
        _pager.FirstPage()

    End Sub

    '===================================================================================================
    ' lnkLast_LinkClicked
    '===================================================================================================
    Private Sub lnkLast_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLast.LinkClicked

        '--------------------------------------------------------------------------------------------------
        ' 最後のページを表示する。
        '--------------------------------------------------------------------------------------------------
        _pager.LastPage()

    End Sub

    '===================================================================================================
    ' btnEdit1_Click
    '===================================================================================================
    Private Sub btnEdit1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit1.Click, btnEdit2.Click, btnEdit3.Click, btnEdit4.Click, btnEdit5.Click

        '--------------------------------------------------------------------------------------------------
        ' 変数宣言
        '--------------------------------------------------------------------------------------------------
        Dim offset As Long = CLng(lblOffsetBase.Text) + CLng(sender.Tag)      'オフセットを取得する

        '--------------------------------------------------------------------------------------------------
        ' データを取得する。
        '--------------------------------------------------------------------------------------------------
        Dim row As Object = _page_data.GetPageData(offset)
        ' The row is fetched again from _page_data by offset instead of being kept from display
        ' time, because _child_data holds only the last row set. All five edit buttons share this
        ' handler, and only their Tag tells them apart.
        _child_data.SetPageData(row)

        '--------------------------------------------------------------------------------------------------
        ' データを表示する。
        '--------------------------------------------------------------------------------------------------
        MessageBox.Show(_child_data.Title & " を編集します。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    '===================================================================================================
    ' btnUpdate_Click(再表示ボタン)
    '===================================================================================================
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click

        '--------------------------------------------------------------------------------------------------
        ' 再表示する。
        '--------------------------------------------------------------------------------------------------
        UpdatePage()

    End Sub

    '===================================================================================================
    ' btnJump_Click(ページ表示ボタン)
    '===================================================================================================
    Private Sub btnJump_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJump.Click

        '--------------------------------------------------------------------------------------------------
        ' ページを表示する。
        '--------------------------------------------------------------------------------------------------
        If IsNumeric(txtPageNo.Text) Then
            ' Only text that IsNumeric accepts reaches JumpPage; any other text shows the warning
            ' below and makes no pager call.
            _pager.JumpPage(txtPageNo.Text)
        Else
            MessageBox.Show("ページ番号は数値を指定して下さい。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

    End Sub

    '===================================================================================================
    ' GetControlList
    '===================================================================================================
    Public Function GetControlList(ByVal form As Form, ByVal name As String)

        '--------------------------------------------------------------------------------------------------
        ' 変数宣言
        '--------------------------------------------------------------------------------------------------
        Dim list As New ArrayList
        ' Controls are found by trying the prefix with 1, 2 and so on until a name is missing, so
        ' the numbering must have no gaps. With btnEdit1 to btnEdit5 present and no btnEdit6 the
        ' result has five buttons, while a gap at 3 would stop the list at two.
        Dim ctrl As Object
        Dim i As Integer

        '--------------------------------------------------------------------------------------------------
        ' コントロールのリストを取得する。
        '--------------------------------------------------------------------------------------------------
        i = 1
        Do While True
            ctrl = GetControlByName(form, name & i.ToString)
            ' i is increased before the exit test, so it ends one past the missing suffix; only
            ' list.Count is used afterward.
            i += 1
            If ctrl Is Nothing Then Exit Do
            list.Add(ctrl)
        Loop

        '--------------------------------------------------------------------------------------------------
        ' コントロールのリストを返す。
        '--------------------------------------------------------------------------------------------------
        If list.Count = 0 Then
            ' An empty search gives Nothing rather than an empty array.
            Return Nothing
        Else
            ' ToArray with the first control's type builds a typed array such as Label(), so the
            ' result can be assigned to the typed fields in Form1_Load; every control found must
            ' be of that type.
            Return list.ToArray(list(0).GetType)
        End If

    End Function

    '===================================================================================================
    ' GetControlByName
    '===================================================================================================
    Public Function GetControlByName(ByVal form As Form, ByVal name As String)

        '--------------------------------------------------------------------------------------------------
        ' 変数宣言
        '--------------------------------------------------------------------------------------------------
        Dim tp As Type
        ' The name is looked up on the form's runtime type, first as a property and then as a
        ' field, public or not. DeclaredOnly limits both lookups to members declared on that exact
        ' type and skips inherited ones.
        Dim pi As PropertyInfo
        Dim fi As FieldInfo
        tp = form.[GetType]()

        pi = tp.GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.DeclaredOnly)
        If Not pi Is Nothing Then
            ' GetValue reads the control from this form instance, so the lookup has to run after
            ' the designer code has created the controls, as it does from Form1_Load.
            Return pi.GetValue(form, Nothing)
        End If

        fi = tp.GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.DeclaredOnly)
        If fi Is Nothing Then
            ' A name found as neither a property nor a field returns Nothing, which GetControlList
            ' takes as the end of the numbered series.
            Return Nothing
        Else
            Return fi.GetValue(form)
        End If

    End Function

End Class
