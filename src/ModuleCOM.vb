Module ModuleCOM
    ''' <summary>
    ''' Reboot modes for HDMODClass.ApplyReboot.
    ''' </summary>
    Public Enum REBOOT
        UPDATE = 1
        DEFAULTS = 2
    End Enum
End Module
