' Stands in for System.Data.OleDb.OleDbParameter, OleDbParameterCollection and OleDbType with the Jet provider.
' A parameter keeps its value and the row column it is filled from when a data adapter updates.
Namespace Global.System.Data.OleDb

    Public Class OleDbParameter

        Public Property Value As Object
        Friend ReadOnly SourceColumn As String
        Friend ReadOnly SourceVersion As DataRowVersion
        Friend ReadOnly SourceColumnNullMapping As Boolean

        ' Name, type, size, direction, precision and scale do not change how SQLite binds the value.
        Public Sub New(parameterName As String, dbType As OleDbType, size As Integer, direction As ParameterDirection, precision As Byte, scale As Byte,
                       sourceColumn As String, sourceVersion As DataRowVersion, sourceColumnNullMapping As Boolean, value As Object)
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

    End Class

    Public Class OleDbParameterCollection
        Inherits ObjectModel.Collection(Of OleDbParameter)

        Public Shadows Function Add(value As OleDbParameter) As OleDbParameter
            MyBase.Add(value)
            Return value
        End Function

    End Class

    ' The types of Access table columns.
    Public Enum OleDbType
        [Integer] = 3
        [Boolean] = 11
        WChar = 130
    End Enum

End Namespace
