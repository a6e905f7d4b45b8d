Public Enum EnumConnectState
    DISCONNECTED = 0
    CONNECTED = 1
End Enum

''' <summary>How ClassTcpClientAsync watches its connection; UseThread (3) reads and reconnects on its own thread.</summary>
Public Enum EnumConnectCloseModel
    UseThread = 3
End Enum

Public Enum EnumAMBERate
    BCMR_58bps = 58
End Enum
