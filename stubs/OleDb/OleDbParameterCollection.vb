' Stands in for System.Data.OleDb.OleDbParameterCollection where the Access provider is missing
' (builds not made on Windows): the parameters of one command, in the order their values fill the
' ? markers.

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of OleDbParameter)()

        Public Overloads Function Add(value As OleDbParameter) As OleDbParameter
            ' Unlike the real OleDbParameterCollection, which rejects a null parameter or one
            ' already held by another collection, this stub adds any value, even the same one
            ' twice.
            _items.Add(value)
            Return value
        End Function

        Default Public Shadows ReadOnly Property Item(index As Integer) As OleDbParameter
            Get
                Return _items(index)
            End Get
        End Property

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        ' DbDataAdapter reaches the parameters by position through this.
        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            ' An index outside the list throws ArgumentOutOfRangeException here, where the real
            ' collection throws IndexOutOfRangeException.
            Return _items(index)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        ' Required by DbParameterCollection; the program never calls these.
        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Throw New NotSupportedException()
            End Get
        End Property

        Public Overrides Function Add(value As Object) As Integer
            Throw New NotSupportedException()
        End Function

        Public Overrides Sub AddRange(values As Array)
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub Clear()
            Throw New NotSupportedException()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Throw New NotSupportedException()
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Throw New NotSupportedException()
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Throw New NotSupportedException()
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Throw New NotSupportedException()
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Throw New NotSupportedException()
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub Remove(value As Object)
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            Throw New NotSupportedException()
        End Sub
    End Class

End Namespace
