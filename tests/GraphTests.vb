Imports System.Linq
Imports System.Reflection

' Graph windows J22-J27, J30-J35, J43-J49: each UpdateForm appends the current object values to its
' series (the value the board sent, through the form's own labels and units); CLEAR empties them.
Public Class GraphTests

    ' Fahrenheit/PSIG, model 0, no sensor faults, mode 0: the state the tests below start from.
    Public Sub New()
        eepromparameters(0) = 0
        eepromparameters(6) = 0
        eepromparameters(9) = 0
        obj(82).IntValue = 0
        obj(84).IntValue = 0
    End Sub

    <Fact>
    Public Sub J22_ControlSignalsPlotsY1()
        Using f As New frmGraphControlSignals
            f.chkY1.Checked = True
            obj(1).BoolValue = True
            f.UpdateForm()
            Assert.Equal(1.0, f.Y1Chart.Series("Y1").Points.Last().YValues(0))
        End Using
    End Sub

    <Fact>
    Public Sub J23_OperationModePlotsModeLevelAndStage1()
        Using f As New frmGraphOperationMode
            obj(84).IntValue = 9                ' off (heating) is level 4 on model 0
            obj(17).BoolValue = True
            f.UpdateForm()
            Assert.Equal(4.0, f.OperationChart.Series("Operation Mode").Points.Last().YValues(0))
            Assert.Equal(1.0, f.Stage1Chart.Series("STAGE1").Points.Last().YValues(0))
        End Using
    End Sub

    <Fact>
    Public Sub J24_DigitalInputsPlotsODFLO()
        Using f As New frmGraphDigitalInputs
            f.chkODFLO.Checked = True
            obj(9).BoolValue = True
            f.UpdateForm()
            Assert.Equal(1.0, f.ODFLOChart.Series("ODFLO").Points.Last().YValues(0))
        End Using
    End Sub

    <Fact>
    Public Sub J25_OutputSignalsPlotsStage1()
        Using f As New frmGraphOutputSignals
            f.chkSTAGE1.Checked = True
            obj(17).BoolValue = True
            f.UpdateForm()
            Assert.Equal(1.0, f.STAGE1Chart.Series("STAGE1").Points.Last().YValues(0))
        End Using
    End Sub

    <Fact>
    Public Sub J26_EEVGraphsPlotValvePositions()
        eepromparameters(156) = 500             ' full EEV steps, the divisor of the reference %
        obj(70).SingleValue = 42.5
        obj(71).SingleValue = 35.5
        Using f As New frmGraphEEV
            f.UpdateForm()
            Assert.Equal(42.5, f.EEV1Chart.Series("EEV1 Position").Points.Last().YValues(0))
        End Using
        Using f As New frmGraphEEV2
            f.EEV2PositionChkBox.Checked = True
            f.UpdateForm()
            Assert.Equal(35.5, f.EEV2Chart.Series("EEV2 Position").Points.Last().YValues(0))
        End Using
    End Sub

    <Fact>
    Public Sub J27_VaporLinesPlotsBothLines()
        obj(37).SingleValue = 55.5
        obj(38).SingleValue = 48.5
        Using f As New frmGraphVaporLines
            f.UpdateForm()
            Assert.Equal(55.5, f.Chart1.Series("Vapor Line 1").Points.Last().YValues(0))
            Assert.Equal(48.5, f.Chart1.Series("Vapor Line 2").Points.Last().YValues(0))
        End Using
    End Sub

    <Fact>
    Public Sub J30_IndoorFanPlotsSpeedAndRpm()
        obj(83).SingleValue = 60.5
        obj(55).SingleValue = 1200
        Using f As New frmGraphIndoorFan
            f.UpdateForm()
            Assert.Equal(60.5, f.Chart1.Series("Fan Speed").Points.Last().YValues(0))
            Assert.Equal(1200.0, f.Chart1.Series("RPM").Points.Last().YValues(0))
        End Using
    End Sub

    <Fact>
    Public Sub J31_OutdoorFanPlotsSpeedAndSuctionPressure()
        obj(63).SingleValue = 70.5
        obj(51).SingleValue = 80.5              ' mode 0 plots suction pressure
        Using f As New frmGraphOutdoorFan
            f.UpdateForm()
            Assert.Equal(70.5, f.Chart1.Series("Fan Speed").Points.Last().YValues(0))
            Assert.Equal(80.5, f.Chart1.Series("Refrigerant Pressure").Points.Last().YValues(0))
        End Using
    End Sub

    <Fact>
    Public Sub J32_OutdoorTempPlotsTemperature()
        obj(39).SingleValue = 45.5
        Using f As New frmGraphOutdoorTemp
            f.UpdateForm()
            Assert.Equal(45.5, f.Chart1.Series("Outdoor Temperature").Points.Last().YValues(0))
        End Using
    End Sub

    <Fact>
    Public Sub J33_WaterLinesPlotInOutAndDeltaT()
        eepromparameters(9) = &HF0              ' bits 4-7: the four water line sensors are fitted
        obj(41).SingleValue = 50.5
        obj(42).SingleValue = 60.5
        obj(43).SingleValue = 40.5
        obj(44).SingleValue = 45.5
        Using f As New frmGraphWaterLinesID
            f.UpdateForm()
            Assert.Equal(50.5, f.IndoorChart.Series("Indoor IN").Points.Last().YValues(0))
            Assert.Equal(60.5, f.IndoorChart.Series("Indoor OUT").Points.Last().YValues(0))
            Assert.Equal(10.0, f.IndoorChart.Series("Indoor Delta T").Points.Last().YValues(0))
        End Using
        Using f As New frmGraphWaterLinesOD
            f.UpdateForm()
            Assert.Equal(40.5, f.OutdoorChart.Series("Outdoor IN").Points.Last().YValues(0))
            Assert.Equal(5.0, f.OutdoorChart.Series("Outdoor Delta T").Points.Last().YValues(0))
        End Using
    End Sub

    <Fact>
    Public Sub J34_PoolRoomPlotsTemperatureAndHumidity()
        obj(107).SingleValue = 82.5
        obj(108).SingleValue = 55.5
        Using f As New frmGraphPoolRoomTemperatureHumidity
            f.UpdateForm()
            Assert.Equal(82.5, f.Chart1.Series("Pool Room Temperature").Points.Last().YValues(0))
            Assert.Equal(55.5, f.Chart1.Series("Pool Room Humidity").Points.Last().YValues(0))
        End Using
    End Sub

    <Fact>
    Public Sub J35_DischargeVsHotTankPlotsBoth()
        obj(42).SingleValue = 120.5
        obj(52).SingleValue = 250
        Using f As New frmGraphDischargeVsHotTank
            f.UpdateForm()
            Assert.Equal(120.5, f.Chart1.Series("Hot Tank").Points.Last().YValues(0))
            Assert.Equal(250.0, f.Chart1.Series("Discharge Pressure").Points.Last().YValues(0))
        End Using
    End Sub

    <Theory>
    <InlineData(GetType(frmGraphPWM_IN), 62, "PWM_IN")>
    <InlineData(GetType(frmGraphPWM1), 63, "PWM1")>
    <InlineData(GetType(frmGraphPWM2), 64, "PWM2")>
    <InlineData(GetType(frmGraphPWM3), 65, "PWM3")>
    <InlineData(GetType(frmGraphPWM4), 66, "PWM4")>
    Public Sub J43toJ47_PwmGraphsPlotTheirChannel(ByVal form As Type, ByVal index As Integer, ByVal series As String)
        obj(index).SingleValue = 37.5
        Using f As Form = CType(Activator.CreateInstance(form), Form)
            Dim window As Object = f
            window.UpdateForm()
            Dim chart As Object = f.Controls("Chart1")
            Dim points As Object = chart.Series(series).Points
            Assert.Equal(37.5, points(points.Count - 1).YValues(0))
        End Using
    End Sub

    <Fact>
    Public Sub J48_InputPowerPlotsWattnodeValues()
        Dim wattnode = Global.ALLETO.My.MyProject.Forms.frmModbusWattnode
        wattnode.InputPower.Text = "1500"
        wattnode.Voltage.Text = "240"
        Using f As New frmGraphInputPower
            f.UpdateForm()
            Assert.Equal(1500.0, f.Chart1.Series("Input Power").Points.Last().YValues(0))
            Assert.Equal(240.0, f.Chart1.Series("Line Voltage").Points.Last().YValues(0))
        End Using
    End Sub

    <Fact>
    Public Sub J49_BACnetTimeoutPlotsTimer43()
        SysTimers(43) = 75
        Using f As New frmGraphBACnetTimeout
            f.UpdateForm()
            Assert.Equal(75.0, f.Chart1.Series("BACnet Timeout").Points.Last().YValues(0))
        End Using
    End Sub

    <Fact>
    Public Sub ClearButtonEmptiesTheSeriesAndRestartsWithTheCurrentValue()
        Using f As New frmGraphIndoorFan
            f.UpdateForm()
            f.UpdateForm()
            obj(83).SingleValue = 33.5
            ' The button's Click, as a mouse click raises it (PerformClick needs a shown MDI parent).
            GetType(Button).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f.ClearButton, {EventArgs.Empty})
            Assert.Equal(1, f.Chart1.Series("Fan Speed").Points.Count)
            Assert.Equal(1, f.Chart1.Series("RPM").Points.Count)
            Assert.Equal(33.5, f.Chart1.Series("Fan Speed").Points.Last().YValues(0))
        End Using
    End Sub

End Class
