''' <summary>
''' Process-wide: the sandbox flag of any constructor switches the server for every manager.
''' </summary>
Module GlobalSetting

    ''' <summary>
    ''' Sandbox mode setting for global to use 
    ''' </summary>
    Property SANDBOX_MODE() As Boolean = False


End Module
