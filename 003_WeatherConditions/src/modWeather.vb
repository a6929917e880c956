''' <summary>
''' Module members are shared, so callers use these without qualification.
''' </summary>
Module modWeather

    'the next two are for weather bar and site validation
    Public Const sWeatherPartnerID As String = "YOUR_PARTNER_ID"
    Public Const sWeatherPartnerKey As String = "YOUR_PARTNER_KEY"

End Module
