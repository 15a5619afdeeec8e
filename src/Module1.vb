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
                                   ByVal LimitVolt As Double, _
                                   ByVal Power As Double, _
                                   ByVal AmbTemperature As Double, _
                                   ByVal WireDiameter As Double, _
                                   ByVal junctionBox As Double) As Double

        Dim Res As Double

        '
        ' Compute Cable Resistance
        ' 
        Res = (6.558528608527084e-14 * ((393 * AmbTemperature) + 92140)) / (Pow(WireDiameter * 0.001, 2))
        Res = Res * 1.02 * (1 + (0.1 * WireDiameter / 10))

        '
        ' Add the junction box resistance
        '
        ' Each junction box adds a fixed 0.003 to the per-length resistance.
        Res = Res + (0.003 * junctionBox)

        '
        ' Compute Distance
        '
        distCalculator = ((TypVolt - LimitVolt) / (Power / LimitVolt)) / Res

    End Function

    '
    ' When in SelVolts = False mode
    '   inverse relationship between maximum operating distance and camera power supply VDC
    ' When in SelVolts = True mode
    '   range values are used without calculation
    '
    Public Function DistFeet(ByVal strMode As String) As Object

        ' Now calculate the distance in feet
        Dim DistCalcFeet As Object
        Dim Gauge As Integer
        Dim WireDiameter As Double

        Dim Voltages As Double

        If (gboolSelVolts = True) Then
            Select Case UCase(strMode)
                Case "MIN"
                    ' A higher camera voltage leaves less drop for the cable, so MIN distance
                    ' takes the top of the range.
                    Voltages = gdblCmrRngMax
                Case "MAX"
                    Voltages = gdblCmrRngMin
            End Select
        Else
            Select Case UCase(strMode)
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
                Gauge = CInt(gdblCblGg)
            ' Any cable category counts as 24 AWG.
            Case True
                Gauge = 24
        End Select
        ' Standard AWG formula giving the wire diameter in mm, e.g. gauge 24 gives about 0.511 mm.
        WireDiameter = (0.127 * Pow(92, (36 - Gauge) / 39))
        ' Now call the distance calculator routine
        DistCalcFeet = distCalculator(gdblSrcPwr, Voltages, gdblCmrPwr, _
             gdblTemp, WireDiameter, gdblJnkBx)
        ' A supply at or below the camera voltage gives zero or negative, reported as 0.
        If (DistCalcFeet <= 0) Then
            DistCalcFeet = 0
        Else
            ' Powered baluns with 3 twisted pairs extend the distance by half
            Select Case (gstrProduct)
                Case "500024 - CCTV Power-Thru balun (3 Twisted Pairs)"
                    DistCalcFeet = DistCalcFeet * 1.5
                Case "500029 - CCTV Power-Thru balun (3 Twisted Pairs)"
                    DistCalcFeet = DistCalcFeet * 1.5
            End Select

        End If

        DistFeet = DistCalcFeet

    End Function

End Module
