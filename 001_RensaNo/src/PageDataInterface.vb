' The contract a Pager reads rows through: a row count, one row by zero-based index, and a load
' step.
Imports System

Public Interface PageDataInterface
    ReadOnly Property PageDataCount() As Long
    Function GetPageData(ByVal index As Long) As Object
    Sub ReadPageData()
End Interface
