#Region "データ(1)"
''' <summary>
''' 親データクラス
''' </summary>
Public Class ParentPageData1
    Inherits ArrayList
    Implements RensaNo.PageDataInterface
#Region "実装"
#Region "プロパティ"
    ''' <summary>
    ''' 全体のページデータ数を返す
    ''' </summary>
    Public ReadOnly Property PageDataCount() As Long Implements RensaNo.PageDataInterface.PageDataCount
        Get
            Return Count
        End Get
    End Property
#End Region
#Region "関数"
    ''' <summary>
    ''' 表示するデータの受け渡しを行う
    ''' </summary>
    ''' <param name="index">開始行番号</param>
    Public Function GetPageData(ByVal index As Long) As Object Implements RensaNo.PageDataInterface.GetPageData
        '表示データをそのまま渡す
        Return Me.Item(CInt(index))
    End Function
    ''' <summary>
    ''' 全体のデータを読み込む
    ''' </summary>
    Public Sub ReadPageData() Implements RensaNo.PageDataInterface.ReadPageData
        '■■ダミー情報追加
        Me.Clear()
        ' Clear runs just before this, so calling ReadPageData again replaces the rows instead of
        ' appending to them. Each entry is one comma-joined string of issue date, title and open
        ' flag. GetPageData hands these strings out unparsed, and ChildPageData1.SetPageData
        ' splits them.
        Me.Add("2009/02/01,○○ハンドブック,○")
        Me.Add("2009/01/22,○○コマンドリファレンス,○")
        Me.Add("2009/01/10,○○オフィシャルマニュアル,×")
        Me.Add("2008/12/03,○○運用ガイド,×")
        Me.Add("2008/11/21,○○逆引きリファレンス,○")
        Me.Add("2008/11/03,○○ビギナーズガイド,○")
        Me.Add("2008/10/19,○○入門,○")
        Me.Add("2008/10/12,○○実用ガイド,○")
        Me.Add("2008/10/02,○○徹底攻略,○")
        Me.Add("2008/09/30,○○完全攻略,○")
        ' After this line the list holds 11 strings, so PageDataCount returns 11.
        Me.Add("2008/08/21,○○構築ノウハウ,○")
    End Sub
#End Region
#End Region
End Class
''' <summary>
''' 子データクラス
''' </summary>
Public Class ChildPageData1
#Region "Property"
    '発行日
    Public Property Create() As String
        Get
            Return _create
        End Get
        Set(ByVal value As String)
            _create = value
        End Set
    End Property
    ''' <summary>
    ''' This field is set either through the Create setter or by SetPageData, which fills all three
    ''' fields from one string.
    ''' </summary>
    Private _create As String
    'タイトル
    Public Property Title() As String
        Get
            Return _title
        End Get
        Set(ByVal value As String)
            _title = value
        End Set
    End Property
    Private _title As String
    '開封フラグ
    Public Property Open() As String
        Get
            Return _open
        End Get
        Set(ByVal value As String)
            _open = value
        End Set
    End Property
    Private _open As String
#End Region
#Region "関数"
    ''' <summary>
    ''' 子データ設定処理
    ''' </summary>
    Public Sub SetPageData(ByVal data As String)
        '複数のデータで１列に表示したい場合などは、
        '１列に表示したい項目を区切り文字で結合し、
        '１文字列としてSetPageData関数に渡す
        '今回はカンマ(,)区切りとする
        '例: "2009/01/22,○○コマンドリファレンス,○"

        '区切り文字に沿って分割する
        Dim ary() As String = Split(data, ",")

        ' Splitting "2009/01/22,○○コマンドリファレンス,○" on "," gives Create "2009/01/22", Title
        ' "○○コマンドリファレンス" and Open "○". Parts after the third are ignored. Input with fewer than
        ' three parts throws IndexOutOfRangeException here.
        _create = ary(0)
        _title = ary(1)
        _open = ary(2)
    End Sub
#End Region
End Class
#End Region
#Region "データ(2)"
''' <summary>
''' 親データクラス
''' </summary>
Public Class ParentPageData2
    Implements RensaNo.PageDataInterface
#Region "実装"
#Region "プロパティ"
    ''' <summary>
    ''' 全体のページデータ数を返す
    ''' </summary>
    Public ReadOnly Property PageDataCount() As Long Implements RensaNo.PageDataInterface.PageDataCount
        Get
            ' mvarChild stays Nothing until the first Add and becomes Nothing again after Clear,
            ' so the count is 0 in both cases. GetPageData checks for Nothing the same way and
            ' also returns Nothing for an index outside 0 to Length-1.
            If mvarChild Is Nothing Then
                Return 0
            End If
            Return mvarChild.Length
        End Get
    End Property
    'データ
    Private mvarChild() As ChildPageData2
#End Region
#Region "関数"
    ''' <summary>
    ''' 表示するデータの受け渡しを行う
    ''' </summary>
    ''' <param name="index">開始行番号</param>
    Public Function GetPageData(ByVal index As Long) As Object Implements RensaNo.PageDataInterface.GetPageData
        'データ未登録の場合はNULLを返す
        If mvarChild Is Nothing Then Return Nothing
        '規定外の場合もNULLを返す
        If index < 0 Or mvarChild.Length <= index Then Return Nothing
        '表示データをそのまま渡す
        Return mvarChild(CInt(index))
    End Function
    ''' <summary>
    ''' ページデータ追加
    ''' </summary>
    Public Sub Add(ByVal child As ChildPageData2)
        If mvarChild Is Nothing Then
            ' For the first item, ReDim creates a one-slot array with upper bound 0.
            ReDim mvarChild(0)
            mvarChild(0) = child
        Else
            ' ReDim Preserve to the current Length raises the upper bound by one and keeps the
            ' existing items. For example, length 3 becomes bounds 0 to 3, and the new child goes
            ' into index 3, which is the last slot.
            ReDim Preserve mvarChild(mvarChild.Length)
            mvarChild(mvarChild.Length - 1) = child
        End If
    End Sub
    ''' <summary>
    ''' ページデータクリア処理
    ''' </summary>
    Public Sub Clear()
        ' Clear resets the array to Nothing rather than to an empty array, which is the state that
        ' PageDataCount and GetPageData test for.
        mvarChild = Nothing
    End Sub
    ''' <summary>
    ''' 全体のデータを読み込む
    ''' </summary>
    Public Sub ReadPageData() Implements RensaNo.PageDataInterface.ReadPageData
        ' Clearing first stops a repeated read from appending a second copy of the rows.
        Me.Clear()
        'データ(1)のダミー情報を子データクラスに詰め替える
        Dim source As New ParentPageData1
        ' ParentPageData1 supplies the 11 comma-joined strings. Each string is parsed by
        ' ChildPageData1, and its fields are then copied into a ChildPageData2, because this class
        ' stores only ChildPageData2 items.
        source.ReadPageData()
        ' For Each casts each ArrayList item to String, which works because the source list only
        ' ever contains strings.
        For Each data As String In source
            Dim row As New ChildPageData1
            row.SetPageData(data)
            Dim child As New ChildPageData2
            child.Create = row.Create
            child.Title = row.Title
            child.Open = row.Open
            ' Add appends in source order, so index 0 is the 2009/02/01 row, and PageDataCount
            ' reaches 11 when the loop ends.
            Me.Add(child)
        Next
    End Sub
#End Region
#End Region
End Class
''' <summary>
''' 子データクラス
''' </summary>
''' <remarks>スプレッドにバインドしてもバグ出ないので、インターフェースを実装する</remarks>
Public Class ChildPageData2
    Implements ICloneable
#Region "Property"
    '発行日
    Public Property Create() As String
        Get
            Return _create
        End Get
        Set(ByVal value As String)
            _create = value
        End Set
    End Property
    ''' <summary>
    ''' Clone uses MemberwiseClone, which copies these three string fields by reference. Because
    ''' strings are immutable, changing a property on the clone does not affect the original.
    ''' </summary>
    Private _create As String
    'タイトル
    Public Property Title() As String
        Get
            Return _title
        End Get
        Set(ByVal value As String)
            _title = value
        End Set
    End Property
    Private _title As String
    '開封フラグ
    Public Property Open() As String
        Get
            Return _open
        End Get
        Set(ByVal value As String)
            _open = value
        End Set
    End Property
    Private _open As String
#End Region
#Region "関数"
    ''' <summary>
    ''' 子データ設定処理
    ''' </summary>
    Public Sub SetPageData(ByVal data As ChildPageData2)
        ' This copies all three fields from another instance. Passing Nothing throws
        ' NullReferenceException on this line.
        _create = data.Create
        _title = data.Title
        _open = data.Open
    End Sub
#End Region
#Region "基本"
    ''' <summary>
    ''' インスタンスのクローンを作成する
    ''' </summary>
    Public Function Clone() As Object Implements System.ICloneable.Clone
        'コピー時MyBase.MemberwiseClone()を実行
        Return MyBase.MemberwiseClone()
    End Function
#End Region
End Class
#End Region
