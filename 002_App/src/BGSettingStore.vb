''' <summary>
''' Settings that the program's dialogs share.
''' </summary>
Module BGSettingStore

    ''' <summary>
    ''' The custom colours of every colour dialog of the program.
    ''' </summary>
    Public ArrCustColours() As Integer

End Module
