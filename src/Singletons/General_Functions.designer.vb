Namespace Singletons
Public NotInheritable Class ParserStates

    Friend NotInheritable Class ListState
        Public Items As ArrayList
        Public Index As Integer
        Public Sub New(ByVal source As ListState)
            If source IsNot Nothing Then
                Items = source.Items
                Index = source.Index
            End If
        End Sub
    End Class

    Friend NotInheritable Class CharBuffer
        Public Buffer As Char()
        Public Position As Integer
        Public Sub New(ByVal source As CharBuffer)
            If source IsNot Nothing Then
                Buffer = source.Buffer
                Position = source.Position
            End If
        End Sub
    End Class

End Class
Public NotInheritable Class ReaderStates

#Disable Warning BC42105 ' El captador de acceso a la propiedad no se puede usar como valor en este contexto porque no devuelve nada
    Private NombreLogPersonalizado As String = SharedHolder2183.SharedText218
#Enable Warning BC42105 ' El captador de acceso a la propiedad no se puede usar como valor en este contexto porque no devuelve nada

    Friend NotInheritable Class ItemListState
        Public Items As ArrayList
        Public Index As Integer
        Public Sub New(ByVal source As ItemListState)
            If source IsNot Nothing Then
                Items = source.Items
                Index = source.Index
            End If
        End Sub
    End Class

    Friend NotInheritable Class CharBufferState
        Public Buffer As Char()
        Public _position As Integer
        Public Sub New(ByVal source As CharBufferState)
            If source IsNot Nothing Then
                Buffer = source.Buffer
                _position = source._position
            End If
        End Sub
    End Class

    Friend NotInheritable Class CharSegmentState
        Public Segment As Char()
        Public Offset As Integer
        Public Sub New(ByVal source As CharSegmentState)
            If source IsNot Nothing Then
                Segment = source.Segment
                Offset = source.Offset
            End If
        End Sub
    End Class
End Class
End Namespace
