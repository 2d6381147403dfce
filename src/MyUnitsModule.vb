' Picks unit-label strings for US or SI units, copies them onto the labels of the Data1 and Calc2
' forms, and runs a day-count trial check. SetGlobalUnits reads the USUnits and SIUnits flags and
' the temperature combo box on measurementunits, then fills the shared unit variables. The
' SetUnits... functions only copy those variables onto labels, so they must run after
' SetGlobalUnits or the labels show stale or empty text. setDm works on its own, using two
' registry values stored under the executable's path, and shows the Dmo form when its check fails.
Option Strict Off
Option Explicit On
Module MyUnitsModule

    ''' <summary>
    ''' Declared without a return type and never assigns one, so callers get no useful value. If
    ''' neither flag is True, no unit variable changes.
    ''' </summary>
    Public Function SetGlobalUnits()
        ' US units fix the temperature to 'F, so DegreesC is cleared and SpecificHeatUnit is set
        ' in this branch without asking the combo box.
        If USUnits = True Then
            TemperatureUnit = "'F"
            DegreesC = False

            ThermalConductivityUnit = "Btu/hr.ft.'F"
            MassFlowUnit = "lb/hr"
            MassFluxUnit = "lb/hr.ft2"
            VelocityUnit = "ft/s"
            ViscosityUnit = "lb/ft hr"
            DensityUnit = "lb/ft3"
            LatentUnit = "Btu/lb"
            Thicknessunit = "in"
            HeatTransferCoefficientUnit = "Btu/hr.ft2'F"
            OverallDesignCoefficientUnit = "Btu/hr.ft2'F"
            TubePitchUnit = "in"
            ODUnit = "in"
            IDUnit = "in"
            LengthUnit = "ft"
            Heightunit = "in"
            PressureUnit = "psi"
            FoulingFactorUnit = "hr ft2'F/Btu"
            HeatDutyUnit = "Btu/hr"
            AreaUnit = "ft2"
            SpecificHeatUnit = "Btu/lb'F"
            SurfaceTensionUnit = "dyne/cm"
            Specificenthalpyunit = "Btu/lb"
            Pressuredropunit = "psi"
            VolumetricFlowUnit = "ft3/hr"
            Heatfluxunit = "Btu/ft2 hr"

        End If
        ' This block runs after the US block, so if both flags are True, the SI strings overwrite
        ' the US ones.
        If SIUnits = True Then
            ' If the combo text is neither 'C nor 'K, DegreesC keeps whatever value it had before,
            ' and the DegreesC tests below fall back to that value.
            If measurementunits.TempUnitsComboBox.Text = "'C" Then
                TemperatureUnit = "'C"
                DegreesC = True
            ElseIf measurementunits.TempUnitsComboBox.Text = "'K" Then
                TemperatureUnit = "'K"
                DegreesC = False
            End If

            ' Sets TemperatureUnit and SpecificHeatUnit from DegreesC, so the pair always matches
            ' even when the combo text is not recognised.
            If DegreesC = True Then
                TemperatureUnit = "'C"
                SpecificHeatUnit = "J/kg'C"
            End If
            If DegreesC = False Then
                TemperatureUnit = "'K"
                SpecificHeatUnit = "J/kg'K"
            End If
            ThermalConductivityUnit = "W/m'K"
            MassFlowUnit = "kg/hr"
            MassFluxUnit = "kg/hr m2"
            VelocityUnit = "m/s"
            ViscosityUnit = "kg/ms"
            DensityUnit = "kg/m3"
            LatentUnit = "kJ/kg"
            HeatTransferCoefficientUnit = "W/m2'K"
            OverallDesignCoefficientUnit = "W/m2'K"
            Thicknessunit = "mm"
            TubePitchUnit = "mm"
            ODUnit = "mm"
            IDUnit = "mm"
            Heightunit = "mm"
            LengthUnit = "m"
            PressureUnit = "Bara"
            FoulingFactorUnit = "m2'K/W"
            HeatDutyUnit = "kW"
            AreaUnit = "m2"
            Specificenthalpyunit = "kJ/kg"
            Pressuredropunit = "Bara"
            SurfaceTensionUnit = "N/m"
            ' Sets the specific heat unit again from the combo text. For 'C or 'K this gives the
            ' same result as the DegreesC test above.
            If measurementunits.TempUnitsComboBox.Text = "'C" Then
                SpecificHeatUnit = "J/kg'C"
            ElseIf measurementunits.TempUnitsComboBox.Text = "'K" Then
                SpecificHeatUnit = "J/kg'K"
            End If
            VolumetricFlowUnit = "m3/s"
            Heatfluxunit = "kW/m2"

        End If
    End Function
    ''' <summary>
    ''' Copies the current unit strings onto the Data1 labels one for one. Several kinds of length
    ''' (bundle diameter, clearance, weir height) share IDUnit or ODUnit, which are both mm in SI
    ''' and in in US.
    ''' </summary>
    Public Function SetUnitsforDataForm()

        Data1.Stemperatureinunit.Text = TemperatureUnit
        Data1.Stemperatureoutunit.Text = TemperatureUnit
        Data1.SvapourmassflowrateLabel.Text = MassFlowUnit
        Data1.SboilingpointLabel.Text = TemperatureUnit
        Data1.slatentheatunitLabel.Text = LatentUnit
        Data1.SspecifheatcapacityunitLabel.Text = SpecificHeatUnit
        Data1.SthermalconductivityunitLabel.Text = ThermalConductivityUnit
        Data1.SviscocityunitLabel.Text = ViscosityUnit
        Data1.SliquiddensityunitLabel.Text = DensityUnit
        Data1.Label29.Text = DensityUnit
        Data1.SfoulingfactorunitLabel.Text = FoulingFactorUnit
        Data1.SsurfacetensionunitLabel.Text = SurfaceTensionUnit
        Data1.SenthalpyofliquidatLabel.Text = Specificenthalpyunit
        Data1.SenthalpyofvapouratLabel.Text = Specificenthalpyunit
        Data1.TubesidetemperatureinunitLabel.Text = TemperatureUnit
        Data1.tubesidetemperatureoutunitLabel.Text = TemperatureUnit
        Data1.TubesidemassflowrateunitLabel.Text = MassFlowUnit
        Data1.TubesideenthalpyatmeaentemperatureunitLabel.Text = Specificenthalpyunit
        Data1.TubesidespecificheatcapacityunitLabel.Text = SpecificHeatUnit
        Data1.TubesidethermalconductivityunitLabel.Text = ThermalConductivityUnit
        Data1.TubesideviscocityunitLabel.Text = ViscosityUnit
        Data1.TubesidedensityunitLabel.Text = DensityUnit
        Data1.TubesidefoulingfactorunitLabel.Text = FoulingFactorUnit
        Data1.TubesideviscocityatpipewallunitLabel.Text = ViscosityUnit
        Data1.ShellsidecriticalpressureunitLabel.Text = PressureUnit
        Data1.systemoperatingpressureshellsideunitLabel.Text = PressureUnit
        Data1.MaximumtubesidepressuredropunitLabel.Text = Pressuredropunit
        Data1.assumedoverallheattransfetuassunitLabel.Text = HeatTransferCoefficientUnit
        Data1.BundlediameterunitLabel.Text = IDUnit
        Data1.TubeoutsidediameterunitLabel.Text = ODUnit
        Data1.TubeinsidediameterLabel.Text = IDUnit
        Data1.TubepitchunitLabel.Text = TubePitchUnit
        Data1.TubelengthunitLabel.Text = LengthUnit
        Data1.TubethicknessunitLabel.Text = Thicknessunit
        Data1.ThermalconductivityoftubematerialunitLabel.Text = ThermalConductivityUnit
        Data1.RedShelldiamunitlabel.Text = ODUnit
        Data1.ReducHtoLlevelUnitLabel.Text = Heightunit
        Data1.ClearenceTubeBundletoLLevelunitLabel.Text = IDUnit
        Data1.FreeboardunitLabel.Text = ODUnit
        Data1.HeatTransferCoeUnitLabel.Text = HeatTransferCoefficientUnit
        Data1.TubeSideLatentHeatUnitLabel.Text = LatentUnit
        Data1.CLUnitLabel.Text = TubePitchUnit
        Data1.TwUnitLabel.Text = TemperatureUnit
        Data1.TsatUnitLabel.Text = TemperatureUnit
        Data1.VapPressureUnitLabel.Text = PressureUnit
        Data1.PsatUnitLabel.Text = PressureUnit
        Data1.ShellEnterHTCUnitLabel.Text = HeatTransferCoefficientUnit
        Data1.WeirHtUnitLabel.Text = IDUnit

    End Function
    ''' <summary>
    ''' Writes only to Calc2 labels. LMTDLabel2 and the tube-length unit are also set by
    ''' SetunitsforCalc2form.
    ''' </summary>
    Function SetunitsforCalc1form()
        Calc2.DutyUnitLabel.Text = HeatDutyUnit
        Calc2.AreaLabel2.Text = AreaUnit
        Calc2.AreaofonetubeLabel2.Text = AreaUnit
        Calc2.TubecrosssectionalareaLabel2.Text = AreaUnit
        Calc2.AreaperpassLabel2.Text = AreaUnit
        Calc2.LMTDLabel2.Text = TemperatureUnit
        Calc2.TubesideheattransfercoeffficientLabel2.Text = HeatTransferCoefficientUnit
        Calc2.UnknownmassflowLabel2.Text = MassFlowUnit
        Calc2.TubesidevolumetricflowLabel2.Text = VolumetricFlowUnit
        Calc2.TubesidevelocityLabel2.Text = VelocityUnit
        Calc2.TubesidemassfluxLabel2.Text = MassFluxUnit
        Calc2.CalculatedtubelengthLabel.Text = LengthUnit
    End Function
    Function SetunitsforCalc2form()
        Calc2.MaximumallowablevelocityshellsideLabel2.Text = VelocityUnit
        Calc2.HeattransfercoefficientLabel3.Text = HeatTransferCoefficientUnit
        Calc2.MaximumcriticalheatfluxLabel2.Text = Heatfluxunit
        Calc2.HeatfluxLabel2.Text = Heatfluxunit
        Calc2.CleanLabel2.Text = HeatTransferCoefficientUnit
        Calc2.FouledLabel2.Text = HeatTransferCoefficientUnit
        Calc2.AssumedLabel2.Text = HeatTransferCoefficientUnit
        Calc2.DirtfactorLabel2.Text = FoulingFactorUnit
        Calc2.CalculatedLabel2.Text = Pressuredropunit
        Calc2.MaximumLabel2.Text = Pressuredropunit
        Calc2.calculatedtubelengthLabel2.Text = LengthUnit
        Calc2.LMTDLabel2.Text = TemperatureUnit
        Calc2.RequiredUUnitLabel.Text = HeatTransferCoefficientUnit
    End Function

    ''' <summary>
    ''' Returns True when the trial period of NumDays days, counted from the first recorded run, is
    ''' still running and the clock has not gone back. Otherwise it returns False and shows Dmo.
    ''' </summary>
    Public Function setDm(ByVal NumDays As Integer) As Boolean
        ' Any runtime error, such as a decode that fails, skips only the failing statement. The
        ' affected DateTime then keeps its default value and the checks below still run.
        On Error Resume Next
        Dim tRem As System.DateTime
        Dim tStartRen As System.DateTime
        Dim tEndRen As System.DateTime
        Dim tNow As System.DateTime
        Dim sStartRen As String

        tNow = Now

        ' LRD holds the last run time and FRD the first run time. "1/1/2000" is only the marker
        ' for "not stored yet". These first reads matter only for the first-run test, because both
        ' are read again below.
        Dim v1 As String = GetSetting(Process.GetCurrentProcess.MainModule.FileName, "Param", "LRD", "1/1/2000")
        Dim v2 As String = GetSetting(Process.GetCurrentProcess.MainModule.FileName, "Param", "FRD", "1/1/2000")
        setDm = False



        ' The current time is passed through encdey.Enc before storing, so the registry holds the
        ' encoded text, not a plain date.
        sStartRen = encdey.Enc(CStr(tNow))
        ' First run: both keys get the same encoded current time, which starts the count.
        If v1 = "1/1/2000" Then
            SaveSetting(Process.GetCurrentProcess.MainModule.FileName, "Param", "LRD", sStartRen)
            SaveSetting(Process.GetCurrentProcess.MainModule.FileName, "Param", "FRD", sStartRen)
        End If

        ' Read again so that a first run decodes the values just saved.
        v1 = GetSetting(Process.GetCurrentProcess.MainModule.FileName, "Param", "LRD", "1/1/2000")

        v2 = GetSetting(Process.GetCurrentProcess.MainModule.FileName, "Param", "FRD", "1/1/2000")



        tRem = encdey.Dec(v1)
        tStartRen = encdey.Dec(v2)


        ' A start time later than now means the clock is behind the first run, so the check fails.
        If tStartRen > tNow Then
            setDm = False
            GoTo SDDone
        End If

        ' Example: with NumDays = 30 and a start decoded as day D, any moment after D+30 days
        ' fails here.
        If Date.Now > DateAdd(DateInterval.Day, NumDays, tStartRen) Then
            setDm = False
            GoTo SDDone
        End If

        ' Normal case: time has moved forward since the last run, so LRD moves up to now and the
        ' check passes.
        If tNow > tRem Then
            SaveSetting(Process.GetCurrentProcess.MainModule.FileName, "Param", "LRD", sStartRen)
            setDm = True
            GoTo SDDone
        End If

        ' Equal times, such as a run in the same instant as the last stored one, also pass without
        ' rewriting LRD.
        If tNow = tRem Then
            setDm = True
            GoTo SDDone
        End If

        ' Reached only when now is earlier than the last recorded run, which means the clock went
        ' back, so the check fails.
        setDm = False
SDDone:
        ' On any failure, Dmo is brought forward, and its serial box is filled with the stored
        ' encoded FRD text.
        If setDm = False Then
            Dmo.Visible = True
            Dmo.BringToFront()
            Dmo.SerialTextBox.Text = v2
        End If



    End Function

End Module
