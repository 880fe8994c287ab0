''' <summary>
''' Holds a device's ID, its panel and panel input, and a cabin flag.
''' </summary>
Class Device4MF

#Region "Property"

    Public Property ID() As Int32
    Public Property PANEL_ID() As Int32
    Public Property PANEL_INPUT() As Int32
    Public Property IS_CABIN() As Boolean

#End Region

End Class
