Option Explicit On
Imports System.Math

Module Module1

    Public gboolSelVolts As Boolean
    Public gboolSelCableType As Boolean

    Public gdblSrcPwr As Double
    Public gdblCmrPwr As Double
    Public gdblCmrVlt As Double
    Public gdblCmrRngMin As Double
    Public gdblCmrRngMax As Double
    Public gdblCmrPer As Double
    Public gdblCblTyp As Double
    Public gdblCblGg As Double
    Public gdblJnkBx As Double
    Public gdblTemp As Double

    Public gstrProduct As String
    Public gstrMode As String


    Public Function distCalculator(ByVal TypVolt As Double, _
                                   ByVal intLimitVolt As Double, _
                                   ByVal Power As Double, _
                                   ByVal AmbTemperature As Double, _
                                   ByVal WireDiameter As Double, _
                                   ByVal junctionBox As Double) As Double

        Dim deno As Double
        Dim distwithjb As Double
        Dim Res As Double

        '
        ' Compute Cable Resistance
        ' 
        Res = (6.558528608527084e-14 * ((393 * AmbTemperature) + 92140)) / (Pow(WireDiameter * 0.001, 2))
        Res = Res * 1.02 * (1 + (0.1 * WireDiameter / 10))

        '
        ' Add the junction box resistance
        '
        distwithjb = 0.003 * junctionBox
        ' Each junction box adds a fixed 0.003 to the per-length resistance.
        Res = Res + distwithjb

        '
        ' Compute Distance
        '
        deno = (TypVolt - intLimitVolt) / (Power / intLimitVolt)
        distCalculator = deno / Res

    End Function

    '
    ' When in SelVolts = False mode
    '   inverse relationship between maximum operating distance and camera power supply VDC
    ' When in SelVolts = True mode
    '   range values are used without calculation
    '
    Public Function DistInch(ByVal gstrMode As String) As Object

        ' Now calculate the distance in inches
        Dim Min As Boolean = True
        Dim DistCalcInch As Object
        Dim Mode As String
        Dim media As Integer
        Dim resisitivity As Double

        Dim Voltages As Double

        If (gboolSelVolts = True) Then
            Mode = UCase(gstrMode)
            Select Case (Mode)
                Case "MIN"
                    ' A higher camera voltage leaves less drop for the cable, so MIN distance
                    ' takes the top of the range.
                    Voltages = gdblCmrRngMax
                Case "MAX"
                    Voltages = gdblCmrRngMin
            End Select
        Else
            Mode = UCase(gstrMode)
            Select Case (Mode)
                Case "MIN"
                    ' MIN raises the camera voltage by the tolerance fraction, MAX lowers it.
                    Voltages = (gdblCmrVlt * (1 + gdblCmrPer))
                Case "MAX"
                    Voltages = (gdblCmrVlt * (1 - gdblCmrPer))
            End Select
        End If

        ' Compute the wire diameter from the cable gage
        Select Case gboolSelCableType
            Case False
                media = CInt(gdblCblGg)
            ' Min is True, so this matches a True cable type and fixes the gauge at 24.
            Case Min
                media = 24
        End Select
        ' Standard AWG formula giving the wire diameter in mm, e.g. gauge 24 gives about 0.511 mm.
        resisitivity = (0.127 * Pow(92, (36 - media) / 39))
        ' Now call the distance calculator routine
        DistCalcInch = distCalculator(gdblSrcPwr, Voltages, gdblCmrPwr, _
             gdblTemp, resisitivity, gdblJnkBx)
        ' A supply at or below the camera voltage gives zero or negative, reported as 0.
        If (DistCalcInch <= 0) Then
            DistCalcInch = 0
        Else
            ' Powered baluns with 3 twisted pairs extend the distance by half
            Select Case (gstrProduct)
                Case "500022 - CCTV Pass-Thru balun (2 Twisted Pairs)"
                    DistCalcInch = CDbl(DistCalcInch)
                Case "500024 - CCTV Power-Thru balun (3 Twisted Pairs)"
                    DistCalcInch = DistCalcInch * 1.5
                Case "500029 - CCTV Power-Thru balun (3 Twisted Pairs)"
                    DistCalcInch = DistCalcInch * 1.5
            End Select

        End If

        DistInch = DistCalcInch

    End Function

End Module
