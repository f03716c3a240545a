''' <summary>
''' An unset value defaults to CurrentLevel, the first member, with value 0.
''' </summary>
Public Enum MeisaiInsertLevel
    ''' <summary>
    ''' 現在の階層
    ''' </summary>
    CurrentLevel

    ''' <summary>
    ''' 親階層
    ''' </summary>
    ParentLevel

    ''' <summary>
    ''' 子階層
    ''' </summary>
    ChildLevel
End Enum
