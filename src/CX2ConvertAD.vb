''' <summary>
''' Converts the printer's 8-bit A/D counts (0..255 on a 5.0 V reference) into volts, degrees
''' Celsius and percent relative humidity.
''' </summary>
Module CX2ConvertAD
    Private Const AD_FULL As Double = 255
    Private Const VREF As Double = 5.0

    Public Function ConvVoltage50(ByVal ad As Double) As Double
        Return ad * VREF / AD_FULL
    End Function

    Public Function ConvVoltage33(ByVal ad As Double) As Double
        Return ad * 3.3 / AD_FULL
    End Function

    ''' <summary>The head voltage reaches the converter through a 1/10 divider.</summary>
    Public Function ConvHeadVoltage(ByVal ad As Double) As Double
        Return ConvVoltage50(ad) * 10
    End Function

    Public Function ConvHeadVoltageCV(ByVal s As String) As Double
        Return ConvHeadVoltage(Val(s))
    End Function

    ''' <summary>
    ''' A 10 kOhm NTC thermistor (B = 3435 K at 25 C) to ground under a 10 kOhm resistor to 5.0 V.
    ''' The count is held to 1..254 so the open and shorted ends stay finite.
    ''' </summary>
    Public Function ConvTemperature(ByVal ad As Double) As Double
        Dim v As Double = ConvVoltage50(Math.Min(Math.Max(ad, 1), 254))
        Dim r As Double = 10000 * v / (VREF - v)
        Return 1 / (1 / 298.15 + Math.Log(r / 10000) / 3435) - 273.15
    End Function

    ''' <summary>
    ''' Relative humidity in whole percent, 0..100, from the humidity sensor's count corrected by
    ''' the temperature from the media thermistor's count.
    ''' </summary>
    Public Function ConvHumidity(ByVal hum As Double, ByVal temp As Double) As Double
        Dim rh As Double = (ConvVoltage50(hum) / VREF - 0.16) / 0.0062
        rh = rh / (1.0546 - 0.00216 * ConvTemperature(temp))
        Return Math.Min(Math.Max(Math.Round(rh), 0), 100)
    End Function
End Module
