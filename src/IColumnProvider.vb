' Defines a pluggable column: an implementer turns an IP address into a ColumnValue and supplies
' its header text, default width, alignment and column index.
Option Explicit On
Option Strict On

Imports System.Windows.Forms

Public Interface IColumnProvider
    Sub Initialize(ByVal columnIndex As Integer)
    Function Execute(ByVal ipAddress As System.Net.IPAddress) As ColumnValue
    ReadOnly Property HeaderText() As String
    ReadOnly Property DefaultWidth() As Integer
    ReadOnly Property Alignment() As HorizontalAlignment
    ReadOnly Property ColumnIndex() As Integer
End Interface
