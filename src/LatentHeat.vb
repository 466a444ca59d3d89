Public Class LatentHeat

    'Upon Loading the Latent Heat Form, Do the following
    Private Sub LatentHeat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            'The Following code tests the Radio buttons in the Main form
            'Selecting VFRadioButton sets densitytextbox and densitylabel as enabled
            'Selecting MFRadioButton sets densitytextbox and densitylabel as disabled
            If Main.VFRadioButton.Checked = True Then
                DensityTextBox.Enabled = True
                DensityUnitLabel.Enabled = True
                Label2.Enabled = True
            End If
            If Main.MFRadioButton.Checked = True Then
                DensityTextBox.Enabled = False
                DensityUnitLabel.Enabled = False
                Label2.Enabled = False
            End If

            'The Following code passes the FRComboBox Control to SetUnits Procedure 
            Call SetUnits(FRComboBox)

            'This code gets the Enthalpy Unit passed from the Units Module and pass it to the EnthalpyUnitLabel
            EnthalpyUnitLabel.Text = EnthalpyUnit

            'This code gets the Density Unit passed from the Units Module and pass it to the DensityUnitLabel
            DensityUnitLabel.Text = DensityUnit

        Catch ex As Exception
            ' Any failure during setup is shown to the user and the form stays open.
            MsgBox("An Error has occurred " + ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    'Upon Clear Click Event the Following code will clear all of the textboxes 
    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        FRTextBox.Clear()
        EnthalpyTextBox.Clear()
        DensityTextBox.Clear()
        ' Only the display is cleared. The answer strings keep their last values until the next
        ' calculation.
        AnsLabel.Text = ""
    End Sub

    'Upon Back Click Event the Following code will Bring us back to the Main Form
    Private Sub BackButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackButton.Click
        Me.Close()
        ' Close does not end this handler, so the Main form is still made visible afterwards.
        Main.Visible = True
    End Sub

    'Upon Clicking the Link Label2, the code will open a browser with this link
    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' If no program can open the link, the error is ignored and nothing happens.
        On Error Resume Next
        Process.Start("www.garretor.example")
    End Sub

    'Upon Clicking the Link Label1, the code will open a browser with this link
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        On Error Resume Next
        Process.Start("www.garretor-software.example")
    End Sub

    'This Event Procedure will perform the calculation for the latent heat method
    'The input variables are declared within this Procedure making them Local Variables
    Private Sub CalculateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculateButton.Click

        Try
            Dim FlowRate As Double
            Dim Enthalpy As Double
            Dim Density As Double


            ' Empty or non-numeric text makes CDbl throw. The Catch below then reports it and
            ' AnsLabel is left unchanged.
            FlowRate = CDbl(FRTextBox.Text)
            Enthalpy = CDbl(EnthalpyTextBox.Text)
            ' Mass-flow units never use Density, so it is set to 1 rather than read from the
            ' disabled box. Reading it would make CDbl throw on an empty box.
            If Main.VFRadioButton.Checked = True Then
                Density = CDbl(DensityTextBox.Text)
            Else
                Density = 1
            End If

            If USUnits Then


                ' If no unit is selected, SelectedItem is Nothing and this late-bound call throws
                ' into the Catch. The unit tests are separate Ifs, so each combo item must contain
                ' only one of these substrings.
                If FRComboBox.SelectedItem.Contains("lb/s") Then
                    ' Btu/lb times lb/s times 3600 gives Btu/h. For example, 100 Btu/lb at 2 lb/s
                    ' gives 720,000.00 Btu/h. "Standard" formats with thousands separators and two
                    ' decimals.
                    BTUHR = Format(Enthalpy * (FlowRate * 3600), "Standard") + " Btu/h"
                    AnsBTUHR = Enthalpy * (FlowRate * 3600)
                    ' 2.326 turns Btu/lb into kJ/kg and 0.4536 turns lb into kg, so kJ/kg times
                    ' kg/s is kW. For example, 232.6 times 0.9072 gives about 211.01 kW.
                    AnsKWL = Format(Enthalpy * 2.326 * (FlowRate * 0.4536), "Standard") + " kW"
                    ' 0.000393015 is British hp per Btu/h and 0.000398466 is metric hp per Btu/h.
                    ' For example, 720,000 Btu/h gives about 282.97 hp (British).
                    AnsBHP = Format((AnsBTUHR * 0.000393015), "Standard") + " hp (British)"
                    AnsMHP = Format((AnsBTUHR * 0.000398466), "Standard") + " hp (Metric)"
                End If

                If FRComboBox.SelectedItem.Contains("lb/h") Then
                    BTUHR = Format(Enthalpy * FlowRate, "Standard") + " Btu/h"
                    AnsBTUHR = Enthalpy * FlowRate
                    ' 0.000125998 is 0.4536 / 3600, which turns lb/h straight into kg/s.
                    AnsKWL = Format(Enthalpy * 2.326 * (FlowRate * 0.000125998), "Standard") + " kW"
                    AnsBHP = Format((AnsBTUHR * 0.000393015), "Standard") + " hp (British)"
                    AnsMHP = Format((AnsBTUHR * 0.000398466), "Standard") + " hp (Metric)"
                End If

                If FRComboBox.SelectedItem.Contains("lb/d") Then
                    BTUHR = Format(Enthalpy * (FlowRate / 24), "Standard") + " Btu/h"
                    AnsBTUHR = Enthalpy * (FlowRate / 24)
                    ' Here kW comes from the Btu/h result, using 0.000293071 kW per Btu/h.
                    AnsKWL = Format(AnsBTUHR * 0.000293071, "Standard") + " kW"
                    AnsBHP = Format((AnsBTUHR * 0.000393015), "Standard") + " hp (British)"
                    AnsMHP = Format((AnsBTUHR * 0.000398466), "Standard") + " hp (Metric)"
                End If

                If FRComboBox.SelectedItem.Contains("ft3/s") Then
                    ' Volume flow times density in lb/ft3 gives a mass flow in lb, so the rest
                    ' matches the lb/s case.
                    BTUHR = Format(Enthalpy * (FlowRate * Density * 3600), "Standard") + " Btu/h"
                    AnsBTUHR = Enthalpy * (FlowRate * Density * 3600)
                    AnsKWL = Format(Enthalpy * 2.326 * (FlowRate * Density * 0.4536), "Standard") + " kW"
                    AnsBHP = Format((AnsBTUHR * 0.000393015), "Standard") + " hp (British)"
                    AnsMHP = Format((AnsBTUHR * 0.000398466), "Standard") + " hp (Metric)"
                End If

                If FRComboBox.SelectedItem.Contains("ft3/h") Then
                    BTUHR = Format(Enthalpy * FlowRate * Density, "Standard") + " Btu/h"
                    AnsBTUHR = Enthalpy * FlowRate * Density
                    AnsKWL = Format(Enthalpy * 2.326 * (FlowRate * Density * 0.000125998), "Standard") + " kW"
                    AnsBHP = Format((AnsBTUHR * 0.000393015), "Standard") + " hp (British)"
                    AnsMHP = Format((AnsBTUHR * 0.000398466), "Standard") + " hp (Metric)"
                End If

                If FRComboBox.SelectedItem.Contains("ft3/d") Then
                    BTUHR = Format(Enthalpy * (FlowRate * Density / 24), "Standard") + " Btu/h"
                    AnsBTUHR = Enthalpy * (FlowRate * Density / 24)
                    AnsKWL = Format((AnsBTUHR * 0.000293071), "Standard") + " kW"
                    AnsBHP = Format((AnsBTUHR * 0.000393015), "Standard") + " hp (British)"
                    AnsMHP = Format((AnsBTUHR * 0.000398466), "Standard") + " hp (Metric)"
                End If



            End If



            If SIUnits = True Then

                If FRComboBox.SelectedItem.Contains("kg/s") Then
                    ' kJ/kg times kg/s is already kW. 3412.14 is Btu/h per kW.
                    BTUHR = Format(Enthalpy * FlowRate * 3412.14, "Standard") + " Btu/h"
                    AnsKW = Enthalpy * FlowRate
                    AnsKWL = Format(Enthalpy * FlowRate, "Standard") + " kW"
                    ' 1.34102 is British hp per kW and 1.35962 is metric hp per kW.
                    AnsBHP = Format(AnsKW * 1.34102, "Standard") + " hp (British)"
                    AnsMHP = Format(AnsKW * 1.35962, "Standard") + " hp (Metric)"
                End If


                If FRComboBox.SelectedItem.Contains("kg/h") Then
                    ' kJ/kg times kg/h gives kJ/h, and 0.947817 turns kJ into Btu, which gives
                    ' Btu/h.
                    BTUHR = Format(Enthalpy * FlowRate * 0.947817, "Standard") + " Btu/h"
                    AnsKW = Enthalpy * (FlowRate / 3600)
                    AnsKWL = Format(Enthalpy * (FlowRate / 3600), "Standard") + " kW"
                    AnsBHP = Format(AnsKW * 1.34102, "Standard") + " hp (British)"
                    AnsMHP = Format(AnsKW * 1.35962, "Standard") + " hp (Metric)"
                End If

                If FRComboBox.SelectedItem.Contains("kg/d") Then
                    BTUHR = Format((Enthalpy * (FlowRate / 24) * 0.947817), "Standard") + " Btu/h"
                    ' 0.000277778 is 1/3600, which turns kJ/h into kW. For example, 2400 kg/d at
                    ' 100 kJ/kg is 10,000 kJ/h, or about 2.78 kW.
                    AnsKW = (Enthalpy * (FlowRate / 24) * 0.000277778)
                    AnsKWL = Format((Enthalpy * (FlowRate / 24) * 0.000277778), "Standard") + " kW"
                    AnsBHP = Format(AnsKW * 1.34102, "Standard") + " hp (British)"
                    AnsMHP = Format(AnsKW * 1.35962, "Standard") + " hp (Metric)"
                End If




                If FRComboBox.SelectedItem.Contains("m3/s") Then
                    ' Volume flow times density in kg/m3 gives kg/s, so this follows the kg/s
                    ' case.
                    BTUHR = Format(Enthalpy * FlowRate * Density * 3412.14, "Standard") + " Btu/h"
                    AnsKW = (Enthalpy * FlowRate * Density)
                    AnsKWL = Format(Enthalpy * FlowRate * Density, "Standard") + " kW"
                    AnsBHP = Format(AnsKW * 1.34102, "Standard") + " hp (British)"
                    AnsMHP = Format(AnsKW * 1.35962, "Standard") + " hp (Metric)"
                End If

                If FRComboBox.SelectedItem.Contains("m3/h") Then
                    BTUHR = Format(Enthalpy * FlowRate * Density * 0.947817, "Standard") + " Btu/h"
                    AnsKW = Enthalpy * (FlowRate * Density / 3600)
                    AnsKWL = Format(Enthalpy * (FlowRate * Density / 3600), "Standard") + " kW"
                    AnsBHP = Format(AnsKW * 1.34102, "Standard") + " hp (British)"
                    AnsMHP = Format(AnsKW * 1.35962, "Standard") + " hp (Metric)"
                End If

                If FRComboBox.SelectedItem.Contains("m3/d") Then
                    BTUHR = Format((Enthalpy * (FlowRate * Density / 24) * 0.947817), "Standard") + " Btu/h"
                    AnsKW = (Enthalpy * (FlowRate * Density / 24) * 0.000277778)
                    AnsKWL = Format((Enthalpy * (FlowRate * Density / 24) * 0.000277778), "Standard") + " kW"
                    AnsBHP = Format(AnsKW * 1.34102, "Standard") + " hp (British)"
                    AnsMHP = Format(AnsKW * 1.35962, "Standard") + " hp (Metric)"
                End If


            End If
            'Display the following to the users
            AnsLabel.Text = BTUHR + vbNewLine + vbNewLine + AnsKWL + vbNewLine + vbNewLine + AnsBHP + vbNewLine + vbNewLine + AnsMHP


        Catch ex As Exception
            MsgBox("An Error has occurred " + ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub


End Class
