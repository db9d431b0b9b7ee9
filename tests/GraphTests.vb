' Graph windows J22-J27, J30-J35, J43-J49: each UpdateForm appends the current object values to its
' series (the value the board sent, through the form's own labels and units); CLEAR empties them.
Public Class GraphTests
    Inherits CleanTest

    ' One refresh of a new window of the graph type form with the current values: the last point of each named
    ' series of its chart.
    Private Shared Function Plot(ByVal form As Type, ByVal chart As String, ByVal ParamArray series() As String) As Double()
        ' Each call builds a new window, so the series hold only what this one refresh adds and
        ' the last point comes from the values set just before. ToArray runs inside the Using, so
        ' the points are read before the window is disposed.
        Using f = CType(Activator.CreateInstance(form), Form)
            ' UpdateForm is called late-bound through CObj because the form is known only as a
            ' Type here.
            CObj(f).UpdateForm()
            ' Find with True also searches nested containers. (0) takes the first control with
            ' that name and throws when none matches.
            Dim c As Object = f.Controls.Find(chart, True)(0)
            ' The chart is late-bound too. Each name yields the first Y value of its series' final
            ' point, and the values come back in the order the names were passed.
            Return series.Select(Function(name) CDbl(c.Series(name).Points(c.Series(name).Points.Count - 1).YValues(0))).ToArray()
        End Using
    End Function

    <Fact>
    Public Sub J22_ControlSignalsPlotsY1()
        Using f As New frmGraphControlSignals
            ' The test ticks the Y1 box and sets object 1 true before UpdateForm, so the refresh
            ' sees both; true is plotted as 1.0.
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
            ' The mode series gets the level, 4.0 for value 9, while the stage 1 boolean goes to a
            ' separate chart as 1.0.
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
        ' Plot cannot tick a checkbox, so EEV1 uses Plot while EEV2 is built here to tick its
        ' position box before the refresh.
        Assert.Equal({42.5}, Plot(GetType(frmGraphEEV), "EEV1Chart", "EEV1 Position"))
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
        Assert.Equal({55.5, 48.5}, Plot(GetType(frmGraphVaporLines), "Chart1", "Vapor Line 1", "Vapor Line 2"))
    End Sub

    <Fact>
    Public Sub J30_IndoorFanPlotsSpeedAndRpm()
        obj(83).SingleValue = 60.5
        obj(55).SingleValue = 1200
        ' RPM is set as a Single, and Plot returns Doubles, so 1200 compares as 1200.0.
        Assert.Equal({60.5, 1200.0}, Plot(GetType(frmGraphIndoorFan), "Chart1", "Fan Speed", "RPM"))
    End Sub

    <Fact>
    Public Sub J31_OutdoorFanPlotsSpeedAndSuctionPressure()
        obj(63).SingleValue = 70.5
        obj(51).SingleValue = 80.5              ' mode 0 plots suction pressure
        Assert.Equal({70.5, 80.5}, Plot(GetType(frmGraphOutdoorFan), "Chart1", "Fan Speed", "Refrigerant Pressure"))
    End Sub

    <Fact>
    Public Sub J32_OutdoorTempPlotsTemperature()
        obj(39).SingleValue = 45.5
        Assert.Equal({45.5}, Plot(GetType(frmGraphOutdoorTemp), "Chart1", "Outdoor Temperature"))
    End Sub

    <Fact>
    Public Sub J33_WaterLinesPlotInOutAndDeltaT()
        eepromparameters(9) = &HF0              ' bits 4-7: the four water line sensors are fitted
        obj(41).SingleValue = 50.5
        obj(42).SingleValue = 60.5
        obj(43).SingleValue = 40.5
        obj(44).SingleValue = 45.5
        ' Delta T is OUT minus IN: indoors 60.5 - 50.5 = 10.0, and outdoors (objects 43 and 44)
        ' 45.5 - 40.5 = 5.0.
        Assert.Equal({50.5, 60.5, 10.0}, Plot(GetType(frmGraphWaterLinesID), "IndoorChart", "Indoor IN", "Indoor OUT", "Indoor Delta T"))
        Assert.Equal({40.5, 5.0}, Plot(GetType(frmGraphWaterLinesOD), "OutdoorChart", "Outdoor IN", "Outdoor Delta T"))
    End Sub

    <Fact>
    Public Sub J34_PoolRoomPlotsTemperatureAndHumidity()
        obj(107).SingleValue = 82.5
        obj(108).SingleValue = 55.5
        Assert.Equal({82.5, 55.5}, Plot(GetType(frmGraphPoolRoomTemperatureHumidity), "Chart1", "Pool Room Temperature", "Pool Room Humidity"))
    End Sub

    <Fact>
    Public Sub J35_DischargeVsHotTankPlotsBoth()
        obj(42).SingleValue = 120.5
        obj(52).SingleValue = 250
        ' Hot Tank reads object 42, the same object that is Indoor OUT in J33, and discharge
        ' pressure reads object 52.
        Assert.Equal({120.5, 250.0}, Plot(GetType(frmGraphDischargeVsHotTank), "Chart1", "Hot Tank", "Discharge Pressure"))
    End Sub

    ''' <summary>
    ''' Each InlineData row runs the test once with a form type, the object index it plots and its
    ''' series name. Every row uses 37.5, so only that pairing differs.
    ''' </summary>
    <Theory>
    <InlineData(GetType(frmGraphPWM_IN), 62, "PWM_IN")>
    <InlineData(GetType(frmGraphPWM1), 63, "PWM1")>
    <InlineData(GetType(frmGraphPWM2), 64, "PWM2")>
    <InlineData(GetType(frmGraphPWM3), 65, "PWM3")>
    <InlineData(GetType(frmGraphPWM4), 66, "PWM4")>
    Public Sub J43toJ47_PwmGraphsPlotTheirChannel(ByVal form As Type, ByVal index As Integer, ByVal series As String)
        obj(index).SingleValue = 37.5
        Assert.Equal({37.5}, Plot(form, "Chart1", series))
    End Sub

    <Fact>
    Public Sub J48_InputPowerPlotsWattnodeValues()
        ' These two values come from the text of the default Wattnode window's boxes, not from
        ' obj, so that text is set before Plot builds the graph.
        Dim wattnode = Forms.frmModbusWattnode
        wattnode.InputPower.Text = "1500"
        wattnode.Voltage.Text = "240"
        Assert.Equal({1500.0, 240.0}, Plot(GetType(frmGraphInputPower), "Chart1", "Input Power", "Line Voltage"))
    End Sub

    <Fact>
    Public Sub J49_BACnetTimeoutPlotsTimer43()
        ' Entry 43 of SysTimers is the value plotted, and it comes back as 75.0.
        SysTimers(43) = 75
        Assert.Equal({75.0}, Plot(GetType(frmGraphBACnetTimeout), "Chart1", "BACnet Timeout"))
    End Sub

    <Fact>
    Public Sub ClearButtonEmptiesTheSeriesAndRestartsWithTheCurrentValue()
        Using f As New frmGraphIndoorFan
            ' Two refreshes put points in both series before the clear.
            f.UpdateForm()
            f.UpdateForm()
            obj(83).SingleValue = 33.5
            Raise(f.ClearButton, "OnClick")             ' as a mouse click does (PerformClick needs a shown MDI parent)
            ' After the clear each series holds exactly one point, replotted from the current
            ' values, so fan speed shows the 33.5 set after the refreshes.
            Assert.Equal(1, f.Chart1.Series("Fan Speed").Points.Count)
            Assert.Equal(1, f.Chart1.Series("RPM").Points.Count)
            Assert.Equal(33.5, f.Chart1.Series("Fan Speed").Points.Last().YValues(0))
        End Using
    End Sub

End Class
