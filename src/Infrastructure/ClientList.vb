Namespace Global.TALMEBEX.Infrastructure.Interface.BusinessEntities

    ''' <summary>
    ''' A list of business entities as the client holds them.
    ''' </summary>
    Public Class ClientList(Of T)
        Inherits List(Of T)

        ''' <summary>
        ''' The first item whose properties named by the criteria's keys equal the criteria's
        ''' values; Nothing where none does.
        ''' </summary>
        Public Function FindFirstInTheList(ByVal criteria As Hashtable) As T
            Return Me.FirstOrDefault(Function(item) criteria.Cast(Of DictionaryEntry)().All( _
                Function(entry) Object.Equals(GetType(T).GetProperty(CStr(entry.Key)).GetValue(item, Nothing), entry.Value)))
        End Function

    End Class

End Namespace
