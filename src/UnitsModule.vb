''' <summary>
''' Formats numbers for display according to which output-style radio button is checked on the
''' UnitConverter form. It also maps single-letter SI prefixes to numeric multipliers and holds
''' public text labels for units across many physical quantities. FormatCNumber reads the form's
''' controls directly on each call, so the form must exist and its option buttons and decimal box
''' must already be set. Get_Pref_Unit_Multiplier expects the same letters that are stored in the
''' Unit_Pref_ fields. The labels are ordinary public variables, not constants, so any code in the
''' program can reassign them, and every later reader sees the change.
''' </summary>
Module UnitsModule


    ''' <summary>
    ''' Nr is untyped, so it arrives as Object and is compared and formatted through late binding;
    ''' the function's return value is also Object. The three If blocks are independent and run in
    ''' order. If more than one button reads as checked, the last match wins (Fixed over Scientific
    ''' over Mixed). If none is checked, the result stays Nothing.
    ''' </summary>
    Public Function FormatCNumber(Nr) 'can be invoked from the form to format output as string
        ' Any runtime error, such as decimal box text that CInt cannot convert or a non-numeric
        ' Nr, skips only the failing statement. The function then returns whatever an earlier
        ' branch assigned, or Nothing.
        On Error Resume Next
        If (UnitConverter.MixedRadioButton.Checked = True) Then
            ' Mixed mode tests only the upper side, so every value under 1, including every
            ' negative number, goes to scientific. For example, 0.00123 becomes 1.23E-03 and -5000
            ' becomes -5.00E+03. A value such as 1234.56789 becomes 1,234.5679, with grouping and
            ' separators taken from the current culture.
            If (Nr < 1) Then
                FormatCNumber = Format(Nr, "Scientific")
            Else
                FormatCNumber = FormatNumber(Nr, 4)
            End If
        End If
        If (UnitConverter.ScientificRadioButton.Checked = True) Then
            FormatCNumber = Format(Nr, "Scientific")

        End If
        If (UnitConverter.FixedRadioButton.Checked = True) Then
            ' The decimal count is read from the combo box text on each call; with "2", 3.14159
            ' gives 3.14. Text that CInt cannot convert, such as an empty box, raises an error
            ' that the handler swallows, so the Fixed branch assigns nothing.
            FormatCNumber = FormatNumber(Nr, CInt(UnitConverter.DecimalComboBox.Text))

        End If
        ' Returning the function-name variable hands back the last value assigned in the branches
        ' above; nothing further is computed here.
        Return FormatCNumber
    End Function
    ''' <summary>
    ''' Matching is exact and case-sensitive, so "m" yields a thousandth while "M" yields a million.
    ''' An unrecognised, empty or multi-letter prefix such as "mm" falls through every test and
    ''' returns 0. That zeroes any value it multiplies instead of leaving the value unchanged.
    ''' Example: "k" gives 1000, so 2.5 scaled by it gives 2500.
    ''' </summary>
    Public Function Get_Pref_Unit_Multiplier(ByVal PrefUnit As String) As Double
        Dim Quantity As Double = 0
        If PrefUnit = "k" Then Quantity = 1000
        If PrefUnit = "M" Then Quantity = 1000000
        If PrefUnit = "G" Then Quantity = 1000000000
        ' The fractional multipliers are computed in Double, so 1/10, 1/1000 and the smaller ones
        ' are binary approximations. Multiplying by one and then dividing by it may not return
        ' exactly the starting value.
        If PrefUnit = "c" Then Quantity = 1 / 10
        If PrefUnit = "m" Then Quantity = 1 / 1000
        If PrefUnit = "u" Then Quantity = 1 / 1000000
        If PrefUnit = "n" Then Quantity = 1 / 1000000000

        Get_Pref_Unit_Multiplier = Quantity
    End Function

#Region "Strings"
    '*******************************************************
    '**************** Mass Units ***************************
    '*******************************************************
    'Comment: Mass flow in imperial units is based on LBM (Pound weight)
    'Mass Units:--------------------------

    Public Mass_Unit_kg As String = ("kg")
    ''' <summary>
    ''' The mass labels are bare text. "g" and "mg" share letters with the prefix labels below, so
    ''' code that splits a label into prefix and base unit must match whole strings first.
    ''' </summary>
    Public Mass_Unit_g As String = ("g")
    Public Mass_Unit_mg As String = ("mg")
    Public Mass_Unit_lb As String = ("lb")
    Public Mass_Unit_ton As String = ("ton")

    ''' <summary>
    ''' Length_Unit_m holds the same text as Unit_Pref_milli, so a comparison against the string "m"
    ''' cannot tell a metre from the milli prefix without context.
    ''' </summary>
    Public Length_Unit_m As String = ("m")
    Public Length_Unit_cm As String = ("cm")
    Public Length_Unit_mm As String = ("mm")
    Public Length_Unit_ft As String = ("ft")
    Public Length_Unit_in As String = ("in")
    Public Length_Unit_mile As String = ("mile")
    Public Length_Unit_km As String = ("km")


    Public Time_Unit_s As String = ("s")
    Public Time_Unit_min As String = ("min")
    Public Time_Unit_h As String = ("h")
    Public Time_Unit_d As String = ("d")

    ''' <summary>
    ''' These prefix letters are exactly the ones Get_Pref_Unit_Multiplier recognises. Changing one
    ''' here without changing the matching test there makes that prefix return 0.
    ''' </summary>
    Public Unit_Pref_kilo As String = ("k")
    Public Unit_Pref_Mega As String = ("M")
    Public Unit_Pref_Gega As String = ("G")
    Public Unit_Pref_Centi As String = ("c")
    Public Unit_Pref_milli As String = ("m")
    Public Unit_Pref_micro As String = ("u")
    Public Unit_Pref_nano As String = ("n")

    'Pressure Units --------------------------------------------------
    Public Pressure_Unit_kPaa As String = ("kPaa")
    ''' <summary>
    ''' Each pressure label carries its absolute or gauge suffix in the text itself, so "kPaa" and
    ''' "kPag" are distinct strings even though both are in kilopascals.
    ''' </summary>
    Public PressureUnit_kPag As String = ("kPag")
    Public PressureUnit_Paa As String = ("Paa")
    Public PressureUnit_MPaa As String = ("MPaa")
    Public PressureUnit_atm As String = ("atm")
    Public PressureUnit_Pag As String = ("Pag")
    Public PressureUnit_bara As String = ("bara")
    Public PressureUnit_barg As String = ("barg")
    Public PressureUnit_psia As String = ("psia")
    Public PressureUnit_psig As String = ("psig")

    'Mass Flow Units:------------------------------------
    Public MassFlow_Unit_kg_h As String = ("kg/h")
    Public MassFlowUnit_kg_s As String = ("kg/s")
    Public MassFlowUnit_kg_min As String = ("kg/min")
    Public MassFlowUnit_kg_d As String = ("kg/d")
    Public MassFlowUnit_t_d As String = ("t/d")
    Public MassFlowUnit_t_h As String = ("t/h")
    Public MassFlowUnit_lb_h As String = ("lb/h")
    Public MassFlowUnit_lb_s As String = ("lb/s")
    Public MassFlowUnit_lb_d As String = ("lb/d")

    'Temp Unit--------------
    Public TempUnit_K As String = ("'K")
    ''' <summary>
    ''' Every temperature label, including TempUnit_K just above, begins with an apostrophe
    ''' character. Any comparison or lookup must include that apostrophe, because a plain "C" will
    ''' not match.
    ''' </summary>
    Public TempUnit_C As String = ("'C")
    Public TempUnit_F As String = ("'F")
    Public TempUnit_R As String = ("'R")
    'Volume FLow Unites---------------
    Public VolFlowUnit_Nm3_min As String = ("m3/min")
    ''' <summary>
    ''' The VolFlowUnit_Nm3_ fields hold plain "m3/..." text, and the scf fields hold "ft3/..."
    ''' text. The displayed string therefore differs from the field name, and lookups must use the
    ''' stored value.
    ''' </summary>
    Public VolFlowUnit_Nm3_s As String = ("m3/s")
    Public VolFlowUnit_Nm3_h As String = ("m3/h")
    Public VolFlowUnit_Nm3_d As String = ("m3/d")

    Public VolFlowUnit_scfm As String = ("ft3/min")
    Public VolFlowUnit_mmscfd As String = ("mmscfd")
    Public VolFlowUnit_scfs As String = ("ft3/s")
    Public VolFlowUnit_scfd As String = ("ft3/d")


    Public VolFlowUnit_L_m As String = ("L/min")
    Public VolFlowUnit_USGPM As String = ("USGPM")


    'Viscosity Units
    Public ViscosityUnit_Pas As String = ("Pa.s")
    Public ViscosityUnit_cP As String = ("cP")
    Public ViscosityUnit_kg_ms As String = ("kg/m.s")
    Public ViscosityUnit_kg_mh As String = ("kg/m.h")
    Public ViscosityUnit_lb_fts As String = ("lb/ft.s")
    Public ViscosityUnit_lb_fth As String = ("lb/ft.h")

    'Density Units
    Public DensityUnit_kg_m3 As String = ("kg/m3")
    Public DensityUnit_g_cm3 As String = ("g/cm3")
    Public DensityUnit_oz_in3 As String = ("oz/in3")
    ''' <summary>
    ''' Several density labels contain spaces and parentheses, so code that splits a label on spaces
    ''' or strips brackets will not get the label back intact.
    ''' </summary>
    Public DensityUnit_oz_gal_imp As String = ("oz/gal (imperial)")
    Public DensityUnit_oz_gal_US As String = ("oz/gal (US)")

    Public DensityUnit_lb_ft3 As String = ("lb/ft3")
    Public DensityUnit_lb_in3 As String = ("lb/in3")
    Public DensityUnit_lb_yd3 As String = ("lb/yd3")
    Public DensityUnit_lb_gal_imp As String = ("lb/gal (imperial)")
    Public DensityUnit_lb_gal_US As String = ("lb/gal (US)")
    Public DensityUnit_ton_yd3 As String = ("ton/yd3")

    'Velocity Units
    Public VelocityUnit_m_s As String = ("m/s")
    Public VelocityUnit_km_h As String = ("km/h")
    Public VelocityUnit_ft_min As String = ("ft/min")
    Public VelocityUnit_ft_s As String = ("ft/s")
    Public VelocityUnit_yards_min As String = ("yards/min")
    Public VelocityUnit_mph As String = ("mph")
    Public VelocityUnit_knots As String = ("knots")

    'Area Units
    Public AreaUnit_m2 As String = ("m2")
    Public AreaUnit_acre As String = ("acre")
    Public AreaUnit_are As String = ("are")
    Public AreaUnit_cm2 As String = ("cm2")
    Public AreaUnit_ft2 As String = ("ft2")
    Public AreaUnit_hectare As String = ("hectare")
    Public AreaUnit_in2 As String = ("in2")
    Public AreaUnit_km2 As String = ("km2")
    Public AreaUnit_mile2 As String = ("mile2")
    Public AreaUnit_mm2 As String = ("mm2")
    Public AreaUnit_yd2 As String = ("yd2")

    'Power Units
    Public PowerUnit_kW As String = ("kW")
    Public PowerUnit_Btu_h As String = ("Btu/h")
    Public PowerUnit_Btu_s As String = ("Btu/s")
    Public PowerUnit_cal_s As String = ("cal/s")
    Public PowerUnit_ftlbf_s As String = ("ft.lbf/s")
    Public PowerUnit_hpBritish As String = ("hp (British)")
    Public PowerUnit_hpmetric As String = ("hp (metric)")
    Public PowerUnit_kcal_h As String = ("kcal/h")
    Public PowerUnit_kgfm_s As String = ("kgf.m/s")
    Public PowerUnit_kJ_h As String = ("kJ/h")
    Public PowerUnit_MW As String = ("MW")
    Public PowerUnit_W As String = ("W")
    Public PowerUnit_J_s As String = ("J/s")


    'Volume Units
    Public VolumeUnit_m3 As String = ("m3")
    Public VolumeUnit_barrel_oil As String = ("barrel (oil)")
    Public VolumeUnit_cm3 As String = ("cm3")
    Public VolumeUnit_ml As String = ("ml")
    Public VolumeUnit_dm3 As String = ("dm3")
    Public VolumeUnit_L As String = ("L")
    Public VolumeUnit_ft3 As String = ("ft3")
    Public VolumeUnit_Gallon_UK As String = ("Gallon (UK)")
    Public VolumeUnit_Gallon_US As String = ("Gallon (US)")
    Public VolumeUnit_in3 As String = ("in3")
    Public VolumeUnit_mm3 As String = ("mm3")
    Public VolumeUnit_yd3 As String = ("yd3")


    'Energy Units
    Public EnergyUnit_kJ As String = ("kJ")
    Public EnergyUnit_Btu As String = ("Btu")
    Public EnergyUnit_cal As String = ("cal")
    Public EnergyUnit_dyncm As String = ("dyn.cm")
    Public EnergyUnit_erg As String = ("erg")
    Public EnergyUnit_ftlbf As String = ("ft.lbf")
    Public EnergyUnit_hph As String = ("hp.h")
    Public EnergyUnit_J As String = ("J")
    Public EnergyUnit_kcal As String = ("kcal")
    Public EnergyUnit_kgfm As String = ("kgf.m")
    Public EnergyUnit_kWh As String = ("kW.h")
    Public EnergyUnit_Nm As String = ("N.m")
    Public EnergyUnit_therm As String = ("therm")


    'Surface Tension Units
    Public SurfaceTensionUnit_N_m As String = ("N/m")
    Public SurfaceTensionUnit_kg_s2 As String = ("kg/s2")
    Public SurfaceTensionUnit_dyne_cm As String = ("dyne/cm")
    Public SurfaceTensionUnit_g_s2 As String = ("g/s2")
    Public SurfaceTensionUnit_erg_cm2 As String = ("erg/cm2")
    Public SurfaceTensionUnit_erg_mm2 As String = ("erg/mm2")
    Public SurfaceTensionUnit_gf_cm As String = ("gf/cm")
    Public SurfaceTensionUnit_J_m2 As String = ("J/m2")
    Public SurfaceTensionUnit_lbf_in As String = ("lbf/in")
    Public SurfaceTensionUnit_poundal_in As String = ("poundal/in")

    'Enthalpy  Units
    Public EnthalpyUnit_kJ_kg As String = ("kJ/kg")
    Public EnthalpyUnit_Btu_lb As String = ("Btu/lb")
    Public EnthalpyUnit_cal_g As String = ("cal/g")
    Public EnthalpyUnit_erg_g As String = ("erg/g")
    Public EnthalpyUnit_ftlbf_lb As String = ("ft.lbf/lb")
    Public EnthalpyUnit_J_g As String = ("J/g")
    Public EnthalpyUnit_kcal_kg As String = ("kcal/kg")
    Public EnthalpyUnit_kgfm_kg As String = ("kgf.m/kg")
    Public EnthalpyUnit_MJ_kg As String = ("MJ/kg")
    Public EnthalpyUnit_MJ_tonne As String = ("MJ/tonne")

    ' Entrop Unites
    Public EntropyUnit_kJ_kgK As String = ("kJ/kg.K")
    ''' <summary>
    ''' The entropy labels repeat the heat-capacity labels below string for string. A label alone
    ''' therefore cannot identify which of the two quantities it belongs to.
    ''' </summary>
    Public EntropyUnit_Btu_lbF As String = ("Btu/lb.F")
    Public EntropyUnit_cal_gC As String = ("cal/g.C")
    Public EntropyUnit_ftlbf_lbF As String = ("ft.lbf/lb.F")
    Public EntropyUnit_J_gC As String = ("J/g.C")
    Public EntropyUnit_kcal_kgC As String = ("kcal/kg.C")
    Public EntropyUnit_kgfm_kgC As String = ("kgf.m/kg.C")

    'Fouling Factor Units
    Public FoulingFactorUnit_m2K_W As String = ("m2.K/W")
    Public FoulingFactorUnit_cm2K_W As String = ("cm2.K/W")
    Public FoulingFactorUnit_cm2sC_cal As String = ("cm2.s.C/cal")
    Public FoulingFactorUnit_ft2hC_kcal As String = ("ft2.h.C/kcal")
    Public FoulingFactorUnit_ft2hC_pcu As String = ("ft2.h.C/pcu")
    Public FoulingFactorUnit_ft2hF_Btu As String = ("ft2.h.F/Btu")
    Public FoulingFactorUnit_ft2sF_Btu As String = ("ft2.s.F/Btu")
    Public FoulingFactorUnit_m2hC_kcal As String = ("m2.h.C/kcal")
    Public FoulingFactorUnit_m2hC_kJ As String = ("m2.h.C/kJ")
    Public FoulingFactorUnit_m2K_kW As String = ("m2.K/kW")

    'Heat Coefficient Unit
    Public HeatTransferCoefficientUnit_W_m2K As String = ("W/m2.K")
    Public HeatTransferCoefficientUnit_Btu_ft2hF As String = ("Btu/ft2.h.F")
    Public HeatTransferCoefficientUnit_Btu_ft2sF As String = ("Btu/ft2.s.F")
    Public HeatTransferCoefficientUnit_cal_cm2sC As String = ("cal/cm2.s.C")
    Public HeatTransferCoefficientUnit_kcal_ft2hC As String = ("kcal/ft2.h.C")
    Public HeatTransferCoefficientUnit_kcal_m2hC As String = ("kcal/m2.h.C")
    Public HeatTransferCoefficientUnit_kJ_m2hC As String = ("kJ/m2.h.C")
    Public HeatTransferCoefficientUnit_kW_m2K As String = ("kW/m2.K")
    Public HeatTransferCoefficientUnit_pcu_ft2hC As String = ("pcu/ft2.h.C")
    Public HeatTransferCoefficientUnit_W_cm2K As String = ("W/cm2.K")

    'Heat Capacity Units
    Public HeatCapacityUnit_kJ_kgK As String = ("kJ/kg.K")
    Public HeatCapacityUnit_Btu_lbF As String = ("Btu/lb.F")
    Public HeatCapacityUnit_cal_gC As String = ("cal/g.C")
    Public HeatCapacityUnit_ftlbf_lbF As String = ("ft.lbf/lb.F")
    ''' <summary>
    ''' HeatCapacityUnit_KJ_gC holds "J/g.C", not a kilojoule label, and equals EntropyUnit_J_gC.
    ''' </summary>
    Public HeatCapacityUnit_KJ_gC As String = ("J/g.C")
    Public HeatCapacityUnit_kcal_kgC As String = ("kcal/kg.C")
    Public HeatCapacityUnit_kgfm_kgC As String = ("kgf.m/kg.C")

    'Thermal Conductivity
    Public ThermalConductivityUnit_kW_mK As String = ("kW/m.K")
    Public ThermalConductivityUnit_Btuin_ft2hF As String = ("Btu.in/ft2.h.F")
    Public ThermalConductivityUnit_Btu_fthF As String = ("Btu/ft.h.F")
    Public ThermalConductivityUnit_Btu_ftsF As String = ("Btu/ft.s.F")
    Public ThermalConductivityUnit_cal_cmsC As String = ("cal/cm.s.C")
    Public ThermalConductivityUnit_kcal_mhC As String = ("kcal/m.h.C")
    Public ThermalConductivityUnit_kcal_msC As String = ("kcal/m.s.C")
    Public ThermalConductivityUnit_W_cmK As String = ("W/cm.K")
    Public ThermalConductivityUnit_W_mK As String = ("W/m.K")

    ' Heat Flux
    Public HeatFluxUnit_W_m2 As String = ("W/m2")
    Public HeatFluxUnit_Btu_ft2h As String = ("Btu/ft2.h")
    Public HeatFluxUnit_Btu_ft2s As String = ("Btu/ft2.s")
    Public HeatFluxUnit_cal_cm2s As String = ("cal/cm2.s")
    Public HeatFluxUnit_kcal_ft2h As String = ("kcal/ft2.h")
    Public HeatFluxUnit_kcal_m2h As String = ("kcal/m2.h")
    Public HeatFluxUnit_kW_m2 As String = ("kW/m2")
    Public HeatFluxUnit_pcu_ft2h As String = ("pcu/ft2.h")
    Public HeatFluxUnit_W_cm2 As String = ("W/cm2")

    'Mass Flux
    Public MassFluxUnit_kg_m2s As String = ("kg/m2.s")
    Public MassFluxUnit_g_cm2s As String = ("g/cm2.s")
    Public MassFluxUnit_kg_m2h As String = ("kg/m2.h")
    Public MassFluxUnit_lb_ft2h As String = ("lb/ft2.h")
    Public MassFluxUnit_lb_ft2s As String = ("lb/ft2.s")
    ''' <summary>
    ''' Mass flux spells the unit "tonne", while the mass label uses "ton" and the mass-flow labels
    ''' use "t". The three spellings do not match one another as text.
    ''' </summary>
    Public MassFluxUnit_tonne_m2h As String = ("tonne/m2.h")

#End Region
End Module
