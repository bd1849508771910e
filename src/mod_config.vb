''' <summary>
''' Holds shared global settings: automatic sorting with a mode and delay, stepwise visualization
''' with a color option and delay, and splitting with a separator.
''' </summary>
Module mod_config

    '# Automatisches Sortieren
    Public G_CFG_AUTOSORT As Boolean
    Public G_CFG_AUTOSORT_MODE As String
    Public G_CFG_AUTOSORT_DELAY As Integer

    '# Visualisierung während der Sortierung
    Public G_CFG_STEPWISE As Boolean
    Public G_CFG_STEPWISE_COLOR As Boolean
    Public G_CFG_STEPWISE_DELAY As Integer

    '# Aufteilen
    Public G_CFG_SPLIT As String
    Public G_CFG_SPLIT_SEPARATOR As String

End Module
