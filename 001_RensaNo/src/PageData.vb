''' <summary>
''' Empty default data source: it reports zero rows, returns a fresh plain Object for any index and
''' reads nothing, so a Pager shows no rows until SetData is called.
''' </summary>
Public Class PageData
    Implements PageDataInterface
    ReadOnly Property PageDataCount() As Long Implements PageDataInterface.PageDataCount
        Get
            Return 0
        End Get
    End Property
    Function GetPageData(ByVal index As Long) As Object Implements PageDataInterface.GetPageData
        Return New Object()
    End Function
    ' Nothing to read; the default source stays empty.
    Sub ReadPageData() Implements PageDataInterface.ReadPageData
    End Sub
End Class
