' Rules of Module2 that the panels, alarms, setpoint and analog-input windows rest on.
Public Class Module2Tests
    Inherits CleanTest

    <Fact>
    Public Sub BitWritersChangeTheParameterThatCheckBitParameterReads()
        Gen2_Objects.eepromparameters(7) = &H100US
        ' Set returns the new word and leaves it in the table, so the callers that write
        ' eepromparameters(7) afterwards send the same value.
        Assert.Equal(&H1100US, Module2.SetBitParameter(7, 12))
        Assert.Equal(&H1100US, Gen2_Objects.eepromparameters(7))
        Assert.True(Module2.CheckBitParameter(7, 12))
        Assert.True(Module2.CheckBitParameter(7, 8))
        Assert.False(Module2.CheckBitParameter(7, 9))

        Assert.Equal(&H1000US, Module2.ClearBitParameter(7, 8))
        Assert.False(Module2.CheckBitParameter(7, 8))

        Assert.Equal(&H9000US, Module2.ToggleBitParameter(7, 15))
        Assert.True(Module2.CheckBitParameter(7, 15))
        Assert.Equal(&H1000US, Module2.ToggleBitParameter(7, 15))
    End Sub

    <Fact>
    Public Sub StatusByteGivesOutOfServiceFaultAndAlarm()
        Dim i As Integer = Gen2_Objects.OBJECT_INDEX_E.LPS1
        ' 8 out of service, 4 overridden, 2 fault, 1 alarm (the columns of frmObjects).
        Module2.obj(i).status = 8 Or 1
        Assert.True(Module2.IsOutOfService(i))
        Assert.True(Module2.IsAlarm(i))
        Assert.False(Module2.IsFault(i))

        Module2.obj(i).status = 4 Or 2
        Assert.False(Module2.IsOutOfService(i))
        Assert.False(Module2.IsAlarm(i))
        Assert.True(Module2.IsFault(i))
    End Sub

    <Fact>
    Public Sub CheckTSFaultReadsTheSensorBitOfTheFaultObject()
        Dim i As Integer = Gen2_Objects.OBJECT_INDEX_E.TS_FAULTS
        ' Bit n of TS_FAULTS goes with enable bit n of parameter 9: HTS is bit 2.
        Module2.obj(i).IntValue = 4
        Assert.True(Module2.CheckTSFault(Module2.TS_FAULTS_E.HTS_FAULT))
        Assert.False(Module2.CheckTSFault(Module2.TS_FAULTS_E.TS1_FAULT))
        Assert.False(Module2.CheckTSFault(Module2.TS_FAULTS_E.HOT_TANK_FAULT))
    End Sub

    <Fact>
    Public Sub StageTwoAlarmEventsComeFromTheStageTwoWords()
        Module2.obj(Gen2_Objects.OBJECT_INDEX_E.ALARMS1).IntValue = 0
        ' EV17 (S2 low pressure heat) is bit 1 of ALARMS2, the place of EV1 in ALARMS1.
        Module2.obj(Gen2_Objects.OBJECT_INDEX_E.ALARMS2).IntValue = 2
        Module2.obj(Gen2_Objects.OBJECT_INDEX_E.PERM_ALARMS2).IntValue = 1
        Assert.True(Module2.CheckAlarmEvent(Module2.PERMANENT_ALARM_E.EV17_S2LPSHeat))
        Assert.False(Module2.CheckAlarmEvent(Module2.PERMANENT_ALARM_E.EV1_S1LPSHeat))
        Assert.True(Module2.CheckPermAlarmEvent(Module2.PERMANENT_ALARM_E.EV16_S2_Master))
        Assert.False(Module2.CheckPermAlarmEvent(Module2.PERMANENT_ALARM_E.EV17_S2LPSHeat))
    End Sub

    <Fact>
    Public Sub GetUnitIndexFindsTheComboPositionOfAUnit()
        ' The configuration window writes UnitNames(3) to the tank inputs without the analog
        ' inputs window having filled the list.
        Assert.Equal(CUShort(Module2.BACNET_ENGINEERING_UNITS.UNITS_DEGREES_FAHRENHEIT), Module2.UnitNames(3).Unit)
        Module2.InitUnitNames()
        Assert.Equal(3, Module2.GetUnitIndex(Module2.BACNET_ENGINEERING_UNITS.UNITS_DEGREES_FAHRENHEIT))
        ' A unit outside the list leaves the combo without a selection.
        Assert.Equal(-1, Module2.GetUnitIndex(999))
    End Sub
End Class
