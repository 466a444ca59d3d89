''' <summary>
''' Holds state shared across the program: unit label strings, two flags that choose SI or US units,
''' and numeric inputs and answers. SetUnits reads those flags and the mass-flow and volume-flow
''' radio buttons on Main. It refills the given combo box with matching flow-rate units and sets the
''' enthalpy, specific heat, temperature and density labels. The flags must be set before SetUnits
''' is called.
''' </summary>
Module Units
    Public DensityUnit As String
    Public TemperatureUnit As String
    Public SHCUnit As String
    Public VolFlow As String
    Public MassFlow As String
    Public EnthalpyUnit As String
    ''' <summary>
    ''' SetUnits tests each flag on its own, so setting one does not clear the other.
    ''' </summary>
    Public SIUnits As Boolean
    Public USUnits As Boolean
    Public BTUHR As String

    Public AnsBTUHR As Double
    Public AnsKW As Double
    Public AnsKWL As String
    Public AnsBHP As String
    Public AnsMHP As String
    Public AnsFTLBF As String
    Public AnsKGFM As String
    Public cp As Double
    Public T1 As Double
    Public T2 As Double
    Public MFR As Double
    Public Den As Double


    ''' <summary>
    ''' Each matching block clears the list before adding its per-hour, per-second and per-day
    ''' units. If no flag and radio pair matches, the box and the labels keep their earlier values.
    ''' </summary>
    Function SetUnits(ByVal cmbo As ComboBox)
        If SIUnits = True And Main.MFRadioButton.Checked = True Then
            cmbo.Items.Clear()
            cmbo.Items.Add("kg/h")
            cmbo.Items.Add("kg/s")
            cmbo.Items.Add("kg/d")
        End If
        If SIUnits = True And Main.VFRadioButton.Checked = True Then
            cmbo.Items.Clear()
            cmbo.Items.Add("m3/h")
            cmbo.Items.Add("m3/s")
            cmbo.Items.Add("m3/d")
        End If
        If USUnits = True And Main.MFRadioButton.Checked = True Then
            cmbo.Items.Clear()
            cmbo.Items.Add("lb/h")
            cmbo.Items.Add("lb/s")
            cmbo.Items.Add("lb/d")
        End If
        If USUnits = True And Main.VFRadioButton.Checked = True Then
            cmbo.Items.Clear()
            cmbo.Items.Add("ft3/h")
            cmbo.Items.Add("ft3/s")
            cmbo.Items.Add("ft3/d")
        End If

        ' The labels depend only on the unit system. For example, SI with either flow mode gives
        ' kJ/kg, J/kg K, K and kg/m3.
        If SIUnits = True And Main.MFRadioButton.Checked = True Then
            EnthalpyUnit = "kJ/kg"
            SHCUnit = "J/kg K"
            TemperatureUnit = "K"
            DensityUnit = "kg/m3"
        End If
        If USUnits = True And Main.MFRadioButton.Checked = True Then
            EnthalpyUnit = "Btu/lb"
            TemperatureUnit = "F"
            DensityUnit = "lb/ft3"
            SHCUnit = "Btu/lb F"
        End If
        If USUnits = True And Main.VFRadioButton.Checked = True Then
            EnthalpyUnit = "Btu/lb"
            DensityUnit = "lb/ft3"
            SHCUnit = "Btu/lb F"
            TemperatureUnit = "F"
            DensityUnit = "lb/ft3"
        End If
        If SIUnits = True And Main.VFRadioButton.Checked = True Then
            EnthalpyUnit = "kJ/kg"
            DensityUnit = "kg/m3"
            SHCUnit = "J/kg K"
            TemperatureUnit = "K"
            DensityUnit = "kg/m3"
        End If

    End Function

End Module
