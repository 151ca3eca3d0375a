Public Module 拡張

    ''' <summary>
    ''' A deep copy made by a serialization round trip, so the copy shares no object with the source.
    ''' </summary>
    Public Function 深コピ(Of T)(ByVal 元 As T) As T
        Dim 書式 As New Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Using 流れ As New IO.MemoryStream
            書式.Serialize(流れ, 元)
            流れ.Position = 0
            Return CType(書式.Deserialize(流れ), T)
        End Using
    End Function

End Module
