''' <summary>
''' Converts a value between the units UnitsModule names for each quantity. The result is written
''' by FormatCNumber under the format option chosen here.
''' </summary>
Public Class UnitConverter

    ''' <summary>
    ''' The pound, foot, inch, yard, mile, International Table Btu and calorie, pound-force and US
    ''' and UK gallons are given in SI, and the factors below are built from them rather than typed
    ''' as rounded numbers. For example, psi is LBF / INCH ^ 2 ≈ 6894.76 Pa.
    ''' </summary>
    Private Const LB As Double = 0.45359237 ' kg
    Private Const FT As Double = 0.3048 ' m
    Private Const INCH As Double = 0.0254 ' m
    Private Const YD As Double = 0.9144 ' m
    Private Const MILE As Double = 1609.344 ' m
    Private Const BTU As Double = 1055.05585262 ' J (International Table)
    Private Const CAL As Double = 4.1868 ' J (International Table)
    Private Const LBF As Double = 4.4482216152605 ' N
    Private Const GALUS As Double = 0.003785411784 ' m3
    Private Const GALUK As Double = 0.00454609 ' m3
    ''' <summary>
    ''' ATM is both the factor of the atm unit and the offset of every gauge unit. So 0 barg becomes
    ''' 0 * 100000 + 101325 = 101325 Pa, which reads back as 1.01325 bara.
    ''' </summary>
    Private Const ATM As Double = 101325 ' Pa, added to gauge pressures
    ''' <summary>
    ''' This is the size of one Fahrenheit or Rankine degree in kelvin. Dividing a per-degree factor
    ''' by it multiplies by 1.8, so 1 Btu/lb'F = 1055.056 / 0.45359 / (5/9) ≈ 4186.8 J/kgK.
    ''' </summary>
    Private Const FDEG As Double = 5 / 9 ' K per 'F

    ''' <summary>
    ''' For each quantity, its units with the factor to the SI base unit (and an offset for
    ''' temperatures and gauge pressures): base = value * factor + offset.
    ''' </summary>
    Private ReadOnly Quantities As New Dictionary(Of String, Dictionary(Of String, Double()))

    ''' <summary>
    ''' Records one unit as the pair {factor, offset}, with the factor at index 0 and the offset at
    ''' index 1, which is how Convert reads it. The offset defaults to 0 for every unit that only
    ''' scales.
    ''' </summary>
    Private Sub Add(ByVal quantity As String, ByVal unit As String, ByVal factor As Double, Optional ByVal offset As Double = 0)
        ' The first unit of a quantity creates its inner table, so quantities appear in Quantities
        ' in the order they are first added.
        If Not Quantities.ContainsKey(quantity) Then Quantities.Add(quantity, New Dictionary(Of String, Double()))
        ' Dictionary.Add throws on a repeated key, so each unit name must be distinct within its
        ' quantity or the constructor fails.
        Quantities(quantity).Add(unit, New Double() {factor, offset})
    End Sub

    ''' <summary>
    ''' The whole table is filled once here and only read afterwards. InitializeComponent must come
    ''' first because the last step fills QuantityComboBox.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        Add("Mass", Mass_Unit_kg, 1) : Add("Mass", Mass_Unit_g, 0.001) : Add("Mass", Mass_Unit_mg, 0.000001)
        Add("Mass", Mass_Unit_lb, LB) : Add("Mass", Mass_Unit_ton, 1000)
        Add("Length", Length_Unit_m, 1) : Add("Length", Length_Unit_cm, 0.01) : Add("Length", Length_Unit_mm, 0.001)
        Add("Length", Length_Unit_ft, FT) : Add("Length", Length_Unit_in, INCH) : Add("Length", Length_Unit_mile, MILE)
        Add("Length", Length_Unit_km, 1000)
        Add("Time", Time_Unit_s, 1) : Add("Time", Time_Unit_min, 60) : Add("Time", Time_Unit_h, 3600) : Add("Time", Time_Unit_d, 86400)
        ' Absolute pressures only scale. Gauge units add ATM after scaling, so 100 kPag = 100 *
        ' 1000 + 101325 = 201325 Pa.
        Add("Pressure", Pressure_Unit_kPaa, 1000) : Add("Pressure", PressureUnit_kPag, 1000, ATM) : Add("Pressure", PressureUnit_Paa, 1)
        Add("Pressure", PressureUnit_MPaa, 1000000) : Add("Pressure", PressureUnit_atm, ATM) : Add("Pressure", PressureUnit_Pag, 1, ATM)
        Add("Pressure", PressureUnit_bara, 100000) : Add("Pressure", PressureUnit_barg, 100000, ATM)
        Add("Pressure", PressureUnit_psia, LBF / INCH ^ 2) : Add("Pressure", PressureUnit_psig, LBF / INCH ^ 2, ATM)
        Add("Mass flow", MassFlow_Unit_kg_h, 1 / 3600) : Add("Mass flow", MassFlowUnit_kg_s, 1) : Add("Mass flow", MassFlowUnit_kg_min, 1 / 60)
        Add("Mass flow", MassFlowUnit_kg_d, 1 / 86400) : Add("Mass flow", MassFlowUnit_t_d, 1000 / 86400) : Add("Mass flow", MassFlowUnit_t_h, 1000 / 3600)
        Add("Mass flow", MassFlowUnit_lb_h, LB / 3600) : Add("Mass flow", MassFlowUnit_lb_s, LB) : Add("Mass flow", MassFlowUnit_lb_d, LB / 86400)
        ' Kelvin is the base, and Celsius adds 273.15, so 25 'C = 298.15 K.
        Add("Temperature", TempUnit_K, 1) : Add("Temperature", TempUnit_C, 1, 273.15)
        ' The Fahrenheit offset 459.67 * 5/9 makes 212 'F = (212 + 459.67) * 5/9 = 373.15 K.
        ' Rankine shares the degree size but has no offset.
        Add("Temperature", TempUnit_F, FDEG, 459.67 * FDEG) : Add("Temperature", TempUnit_R, FDEG)
        Add("Volume flow", VolFlowUnit_Nm3_min, 1 / 60) : Add("Volume flow", VolFlowUnit_Nm3_s, 1) : Add("Volume flow", VolFlowUnit_Nm3_h, 1 / 3600)
        ' The normal and standard volume units are scaled by plain cubic metre and cubic foot
        ' ratios over time. For example, 1 scfm = 0.3048^3 / 60 ≈ 0.000472 of the base unit.
        Add("Volume flow", VolFlowUnit_Nm3_d, 1 / 86400) : Add("Volume flow", VolFlowUnit_scfm, FT ^ 3 / 60)
        Add("Volume flow", VolFlowUnit_mmscfd, 1000000 * FT ^ 3 / 86400) : Add("Volume flow", VolFlowUnit_scfs, FT ^ 3)
        Add("Volume flow", VolFlowUnit_scfd, FT ^ 3 / 86400) : Add("Volume flow", VolFlowUnit_L_m, 0.001 / 60) : Add("Volume flow", VolFlowUnit_USGPM, GALUS / 60)
        Add("Viscosity", ViscosityUnit_Pas, 1) : Add("Viscosity", ViscosityUnit_cP, 0.001) : Add("Viscosity", ViscosityUnit_kg_ms, 1)
        ' Pa·s and kg/m·s are the same unit, so both have factor 1. The pound-based units divide
        ' LB by FT, so 1 lb/ft·s ≈ 1.488 Pa·s.
        Add("Viscosity", ViscosityUnit_kg_mh, 1 / 3600) : Add("Viscosity", ViscosityUnit_lb_fts, LB / FT) : Add("Viscosity", ViscosityUnit_lb_fth, LB / FT / 3600)
        Add("Density", DensityUnit_kg_m3, 1) : Add("Density", DensityUnit_g_cm3, 1000) : Add("Density", DensityUnit_oz_in3, LB / 16 / INCH ^ 3)
        Add("Density", DensityUnit_oz_gal_imp, LB / 16 / GALUK) : Add("Density", DensityUnit_oz_gal_US, LB / 16 / GALUS)
        Add("Density", DensityUnit_lb_ft3, LB / FT ^ 3) : Add("Density", DensityUnit_lb_in3, LB / INCH ^ 3) : Add("Density", DensityUnit_lb_yd3, LB / YD ^ 3)
        Add("Density", DensityUnit_lb_gal_imp, LB / GALUK) : Add("Density", DensityUnit_lb_gal_US, LB / GALUS) : Add("Density", DensityUnit_ton_yd3, 1000 / YD ^ 3)
        Add("Velocity", VelocityUnit_m_s, 1) : Add("Velocity", VelocityUnit_km_h, 1 / 3.6) : Add("Velocity", VelocityUnit_ft_min, FT / 60)
        Add("Velocity", VelocityUnit_ft_s, FT) : Add("Velocity", VelocityUnit_yards_min, YD / 60) : Add("Velocity", VelocityUnit_mph, MILE / 3600)
        Add("Velocity", VelocityUnit_knots, 1852 / 3600)
        Add("Area", AreaUnit_m2, 1) : Add("Area", AreaUnit_acre, 4046.8564224) : Add("Area", AreaUnit_are, 100) : Add("Area", AreaUnit_cm2, 0.0001)
        Add("Area", AreaUnit_ft2, FT ^ 2) : Add("Area", AreaUnit_hectare, 10000) : Add("Area", AreaUnit_in2, INCH ^ 2) : Add("Area", AreaUnit_km2, 1000000)
        Add("Area", AreaUnit_mile2, MILE ^ 2) : Add("Area", AreaUnit_mm2, 0.000001) : Add("Area", AreaUnit_yd2, YD ^ 2)
        Add("Power", PowerUnit_kW, 1000) : Add("Power", PowerUnit_Btu_h, BTU / 3600) : Add("Power", PowerUnit_Btu_s, BTU) : Add("Power", PowerUnit_cal_s, CAL)
        Add("Power", PowerUnit_ftlbf_s, LBF * FT) : Add("Power", PowerUnit_hpBritish, 550 * LBF * FT) : Add("Power", PowerUnit_hpmetric, 735.49875)
        Add("Power", PowerUnit_kcal_h, 1000 * CAL / 3600) : Add("Power", PowerUnit_kgfm_s, 9.80665) : Add("Power", PowerUnit_kJ_h, 1000 / 3600)
        Add("Power", PowerUnit_MW, 1000000) : Add("Power", PowerUnit_W, 1) : Add("Power", PowerUnit_J_s, 1)
        Add("Volume", VolumeUnit_m3, 1) : Add("Volume", VolumeUnit_barrel_oil, 42 * GALUS) : Add("Volume", VolumeUnit_cm3, 0.000001)
        Add("Volume", VolumeUnit_ml, 0.000001) : Add("Volume", VolumeUnit_dm3, 0.001) : Add("Volume", VolumeUnit_L, 0.001) : Add("Volume", VolumeUnit_ft3, FT ^ 3)
        Add("Volume", VolumeUnit_Gallon_UK, GALUK) : Add("Volume", VolumeUnit_Gallon_US, GALUS) : Add("Volume", VolumeUnit_in3, INCH ^ 3)
        Add("Volume", VolumeUnit_mm3, 0.000000001) : Add("Volume", VolumeUnit_yd3, YD ^ 3)
        Add("Energy", EnergyUnit_kJ, 1000) : Add("Energy", EnergyUnit_Btu, BTU) : Add("Energy", EnergyUnit_cal, CAL) : Add("Energy", EnergyUnit_dyncm, 0.0000001)
        Add("Energy", EnergyUnit_erg, 0.0000001) : Add("Energy", EnergyUnit_ftlbf, LBF * FT) : Add("Energy", EnergyUnit_hph, 550 * LBF * FT * 3600)
        Add("Energy", EnergyUnit_J, 1) : Add("Energy", EnergyUnit_kcal, 1000 * CAL) : Add("Energy", EnergyUnit_kgfm, 9.80665)
        Add("Energy", EnergyUnit_kWh, 3600000) : Add("Energy", EnergyUnit_Nm, 1) : Add("Energy", EnergyUnit_therm, 100000 * BTU)
        Add("Surface tension", SurfaceTensionUnit_N_m, 1) : Add("Surface tension", SurfaceTensionUnit_kg_s2, 1) : Add("Surface tension", SurfaceTensionUnit_dyne_cm, 0.001)
        Add("Surface tension", SurfaceTensionUnit_g_s2, 0.001) : Add("Surface tension", SurfaceTensionUnit_erg_cm2, 0.001) : Add("Surface tension", SurfaceTensionUnit_erg_mm2, 0.1)
        Add("Surface tension", SurfaceTensionUnit_gf_cm, 0.980665) : Add("Surface tension", SurfaceTensionUnit_J_m2, 1)
        Add("Surface tension", SurfaceTensionUnit_lbf_in, LBF / INCH) : Add("Surface tension", SurfaceTensionUnit_poundal_in, LB * FT / INCH)
        ' Enthalpy is stored in J/kg, so 1 cal/g = 4.1868 J / 0.001 kg = 4186.8 J/kg, the same
        ' factor as kcal/kg.
        Add("Enthalpy", EnthalpyUnit_kJ_kg, 1000) : Add("Enthalpy", EnthalpyUnit_Btu_lb, BTU / LB) : Add("Enthalpy", EnthalpyUnit_cal_g, 1000 * CAL)
        Add("Enthalpy", EnthalpyUnit_erg_g, 0.0001) : Add("Enthalpy", EnthalpyUnit_ftlbf_lb, LBF * FT / LB) : Add("Enthalpy", EnthalpyUnit_J_g, 1000)
        Add("Enthalpy", EnthalpyUnit_kcal_kg, 1000 * CAL) : Add("Enthalpy", EnthalpyUnit_kgfm_kg, 9.80665) : Add("Enthalpy", EnthalpyUnit_MJ_kg, 1000000)
        Add("Enthalpy", EnthalpyUnit_MJ_tonne, 1000)
        ' The per-degree units that name 'C and K share a factor, because a step of one Celsius
        ' degree equals a step of one kelvin.
        Add("Entropy", EntropyUnit_kJ_kgK, 1000) : Add("Entropy", EntropyUnit_Btu_lbF, BTU / LB / FDEG) : Add("Entropy", EntropyUnit_cal_gC, 1000 * CAL)
        Add("Entropy", EntropyUnit_ftlbf_lbF, LBF * FT / LB / FDEG) : Add("Entropy", EntropyUnit_J_gC, 1000) : Add("Entropy", EntropyUnit_kcal_kgC, 1000 * CAL)
        Add("Entropy", EntropyUnit_kgfm_kgC, 9.80665)
        Add("Heat capacity", HeatCapacityUnit_kJ_kgK, 1000) : Add("Heat capacity", HeatCapacityUnit_Btu_lbF, BTU / LB / FDEG)
        Add("Heat capacity", HeatCapacityUnit_cal_gC, 1000 * CAL) : Add("Heat capacity", HeatCapacityUnit_ftlbf_lbF, LBF * FT / LB / FDEG)
        Add("Heat capacity", HeatCapacityUnit_KJ_gC, 1000) : Add("Heat capacity", HeatCapacityUnit_kcal_kgC, 1000 * CAL)
        Add("Heat capacity", HeatCapacityUnit_kgfm_kgC, 9.80665)
        ' Fouling factors are in m2K/W, the inverse of heat transfer coefficients. So 1 ft2h'F/Btu
        ' = 0.3048^2 * 3600 * 5/9 / 1055.056 ≈ 0.1761 m2K/W.
        Add("Fouling factor", FoulingFactorUnit_m2K_W, 1) : Add("Fouling factor", FoulingFactorUnit_cm2K_W, 0.0001)
        Add("Fouling factor", FoulingFactorUnit_cm2sC_cal, 0.0001 / CAL) : Add("Fouling factor", FoulingFactorUnit_ft2hC_kcal, FT ^ 2 * 3600 / (1000 * CAL))
        Add("Fouling factor", FoulingFactorUnit_ft2hC_pcu, FT ^ 2 * 3600 / (1.8 * BTU)) : Add("Fouling factor", FoulingFactorUnit_ft2hF_Btu, FT ^ 2 * 3600 * FDEG / BTU)
        Add("Fouling factor", FoulingFactorUnit_ft2sF_Btu, FT ^ 2 * FDEG / BTU) : Add("Fouling factor", FoulingFactorUnit_m2hC_kcal, 3600 / (1000 * CAL))
        Add("Fouling factor", FoulingFactorUnit_m2hC_kJ, 3.6) : Add("Fouling factor", FoulingFactorUnit_m2K_kW, 0.001)
        Add("Heat transfer coefficient", HeatTransferCoefficientUnit_W_m2K, 1)
        ' This gives 1 Btu/ft2h'F ≈ 5.678 W/m2K, the reciprocal of the fouling factor in the same
        ' units.
        Add("Heat transfer coefficient", HeatTransferCoefficientUnit_Btu_ft2hF, BTU / (FT ^ 2 * 3600 * FDEG))
        Add("Heat transfer coefficient", HeatTransferCoefficientUnit_Btu_ft2sF, BTU / (FT ^ 2 * FDEG))
        Add("Heat transfer coefficient", HeatTransferCoefficientUnit_cal_cm2sC, CAL / 0.0001)
        Add("Heat transfer coefficient", HeatTransferCoefficientUnit_kcal_ft2hC, 1000 * CAL / (FT ^ 2 * 3600))
        Add("Heat transfer coefficient", HeatTransferCoefficientUnit_kcal_m2hC, 1000 * CAL / 3600)
        Add("Heat transfer coefficient", HeatTransferCoefficientUnit_kJ_m2hC, 1000 / 3600)
        Add("Heat transfer coefficient", HeatTransferCoefficientUnit_kW_m2K, 1000)
        Add("Heat transfer coefficient", HeatTransferCoefficientUnit_pcu_ft2hC, 1.8 * BTU / (FT ^ 2 * 3600))
        Add("Heat transfer coefficient", HeatTransferCoefficientUnit_W_cm2K, 10000)
        Add("Thermal conductivity", ThermalConductivityUnit_kW_mK, 1000)
        ' The Btu·in unit multiplies by INCH for the thickness, so it is 1/12 of the Btu/ft·h'F
        ' factor on the next line.
        Add("Thermal conductivity", ThermalConductivityUnit_Btuin_ft2hF, BTU * INCH / (FT ^ 2 * 3600 * FDEG))
        Add("Thermal conductivity", ThermalConductivityUnit_Btu_fthF, BTU / (FT * 3600 * FDEG))
        Add("Thermal conductivity", ThermalConductivityUnit_Btu_ftsF, BTU / (FT * FDEG))
        Add("Thermal conductivity", ThermalConductivityUnit_cal_cmsC, CAL / 0.01)
        Add("Thermal conductivity", ThermalConductivityUnit_kcal_mhC, 1000 * CAL / 3600)
        Add("Thermal conductivity", ThermalConductivityUnit_kcal_msC, 1000 * CAL)
        Add("Thermal conductivity", ThermalConductivityUnit_W_cmK, 100) : Add("Thermal conductivity", ThermalConductivityUnit_W_mK, 1)
        ' Heat flux uses the heat transfer coefficient factors without the degree term, so 1
        ' Btu/ft2h = 1055.056 / (0.09290 * 3600) ≈ 3.155 W/m2.
        Add("Heat flux", HeatFluxUnit_W_m2, 1) : Add("Heat flux", HeatFluxUnit_Btu_ft2h, BTU / (FT ^ 2 * 3600)) : Add("Heat flux", HeatFluxUnit_Btu_ft2s, BTU / FT ^ 2)
        Add("Heat flux", HeatFluxUnit_cal_cm2s, CAL / 0.0001) : Add("Heat flux", HeatFluxUnit_kcal_ft2h, 1000 * CAL / (FT ^ 2 * 3600))
        Add("Heat flux", HeatFluxUnit_kcal_m2h, 1000 * CAL / 3600) : Add("Heat flux", HeatFluxUnit_kW_m2, 1000)
        Add("Heat flux", HeatFluxUnit_pcu_ft2h, 1.8 * BTU / (FT ^ 2 * 3600)) : Add("Heat flux", HeatFluxUnit_W_cm2, 10000)
        ' 1 g/cm2s is 0.001 kg over 0.0001 m2, which is 10 kg/m2s.
        Add("Mass flux", MassFluxUnit_kg_m2s, 1) : Add("Mass flux", MassFluxUnit_g_cm2s, 10) : Add("Mass flux", MassFluxUnit_kg_m2h, 1 / 3600)
        Add("Mass flux", MassFluxUnit_lb_ft2h, LB / (FT ^ 2 * 3600)) : Add("Mass flux", MassFluxUnit_lb_ft2s, LB / FT ^ 2) : Add("Mass flux", MassFluxUnit_tonne_m2h, 1000 / 3600)

        ' Only the quantity list is filled here. The From and To lists stay empty until a quantity
        ' is picked, so Convert shows nothing before then.
        QuantityComboBox.Items.AddRange(Quantities.Keys.ToArray())
    End Sub

    ''' <summary>
    ''' The text of QuantityComboBox is used as a key into Quantities. This works because the list
    ''' items are exactly those keys and the event fires only on a selection from the list.
    ''' </summary>
    Private Sub QuantityComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuantityComboBox.SelectedIndexChanged
        ' After clearing, both SelectedIndex values are -1.
        FromComboBox.Items.Clear()
        ToComboBox.Items.Clear()
        Dim units() As String = Quantities(QuantityComboBox.Text).Keys.ToArray()
        FromComboBox.Items.AddRange(units)
        ToComboBox.Items.AddRange(units)
        ' Setting the From index runs Convert, which exits because To is still -1. Setting the To
        ' index then runs Convert with both units set. Every quantity has at least one unit, so
        ' index 0 exists. Both lists start on the same unit, so the result first equals the input
        ' up to rounding.
        FromComboBox.SelectedIndex = 0
        ToComboBox.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Shows the converted value; text that is not a number, or no units chosen, shows nothing.
    ''' </summary>
    Private Sub Convert(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValueTextBox.TextChanged, FromComboBox.SelectedIndexChanged, _
            ToComboBox.SelectedIndexChanged, MixedRadioButton.CheckedChanged, ScientificRadioButton.CheckedChanged, FixedRadioButton.CheckedChanged, DecimalComboBox.SelectedIndexChanged
        ' The result is cleared before any check, so an early exit leaves an empty box rather than
        ' a result from older inputs.
        ResultTextBox.Text = ""
        ' The format radio buttons and DecimalComboBox also run this handler, so changing the
        ' format rewrites the result from the current value.
        If Not IsNumeric(ValueTextBox.Text) Or FromComboBox.SelectedIndex = -1 Or ToComboBox.SelectedIndex = -1 Then Exit Sub
        Dim units As Dictionary(Of String, Double()) = Quantities(QuantityComboBox.Text)
        Dim fromUnit() As Double = units(FromComboBox.Text)
        Dim toUnit() As Double = units(ToComboBox.Text)
        ' The value is first taken to the SI base unit as value * factor + offset. For example,
        ' 100 'C gives 100 * 1 + 273.15 = 373.15 K.
        Dim baseValue As Double = CDbl(ValueTextBox.Text) * fromUnit(0) + fromUnit(1)
        ' The conversion out of the base inverts the target unit's formula. For 'F this gives
        ' (373.15 - 255.372) / (5/9) = 212. No factor in the table is zero, so the division always
        ' has a nonzero divisor.
        ResultTextBox.Text = FormatCNumber((baseValue - toUnit(1)) / toUnit(0))
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

End Class
