''' <summary>Named data folders below AppDataPath (module V).</summary>
Public Enum PahtName
    ZALG_ONLINE
End Enum
