Namespace defs

    ''' <summary>
    ''' MyPoste stores the integer: undefined is 0, cat is 5.
    ''' </summary>
    Public Enum PrintEtiqSort
        undefined
        idArt
        id
        model
        fourn
        cat
    End Enum

End Namespace
