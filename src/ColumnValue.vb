Option Explicit On
Option Strict On

''' <summary>
''' The value a column provider computes for one address, shown as its cell's text.
''' </summary>
Public Class ColumnValue
    Public Sub New(ByVal text As String)
        Me.Text = text
    End Sub

    Public ReadOnly Property Text() As String
End Class
