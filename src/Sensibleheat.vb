''' <summary>
''' Computes the sensible heat rate of a flowing stream as specific heat × flow × |temperature
''' difference| and shows it in Btu/h, kW and British and metric horsepower. On load it enables the
''' density input only when the main form's volume-flow option is checked, and labels the inputs
''' with the current unit strings. The calculate handler parses the text boxes into variables
''' declared outside this class. It then converts the selected flow unit to an hourly (US) or
''' per-second (SI) mass flow and builds four formatted result strings, which are joined into the
''' answer label. Clear empties the inputs and the result, and Back closes this form and shows the
''' main form again.
''' </summary>
Public Class Sensibleheat

    Private Sub Sensibleheat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' The two radio checks run independently, so if neither is checked the density
            ' controls keep whatever enabled state they already had.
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

            ' The flow-rate combo is passed to SetUnits before the labels are set; the Calculate
            ' handler later branches on the text of its selected item.
            Call SetUnits(FRComboBox)
            SHCUnitLabel.Text = SHCUnit
            TempInUnitLabel.Text = TemperatureUnit
            Temp2UnitLabel.Text = TemperatureUnit
            DensityUnitLabel.Text = DensityUnit

        Catch ex As Exception
            MsgBox("An Error has occurred " & ex.Message, vbCritical)
        End Try

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' On Error Resume Next means a failed browser launch is ignored silently instead of
        ' raising an error.
        On Error Resume Next
        Process.Start("www.sample-software-net.example")
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        On Error Resume Next
        Process.Start("www.sample-software.example")
    End Sub

    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        FRTextBox.Clear()
        SHCTextBox.Clear()
        TempInTextBox.Clear()
        DensityTextBox.Clear()
        Temp2TextBox.Clear()
        AnsLabel2.Text = ""
    End Sub

    Private Sub BackButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackButton.Click
        ' Close does not stop the rest of this handler, so the main form is still made visible
        ' afterwards.
        Me.Close()
        Main.Visible = True
    End Sub

    Private Sub CalculateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculateButton.Click
        Try
            ' CDbl throws on empty or non-numeric text; the Catch below reports the error, and the
            ' answer label is not updated.
            T1 = CDbl(TempInTextBox.Text)
            T2 = CDbl(Temp2TextBox.Text)
            cp = CDbl(SHCTextBox.Text)
            MFR = CDbl(FRTextBox.Text)
            ' Density is parsed only in volume-flow mode, which matches the enabling done in Load;
            ' only the volumetric unit branches multiply by Den.
            If Main.VFRadioButton.Checked = True Then
                Den = CDbl(DensityTextBox.Text)
            End If

            ' The US branch brings the flow to lb/h (×3600 per second, ÷24 per day, ×Den for ft3
            ' units), so cp×flow×ΔT comes out in Btu/h, and fixed factors then give kW and hp. For
            ' example, lb/s with cp 1, flow 2 and 60→80 gives 1×7200×20 = 144,000 Btu/h, and
            ' ×0.000293071 ≈ 42.20 kW.
            If USUnits = True Then
                If FRComboBox.SelectedItem.Contains("lb/s") Then
                    ' Math.Abs makes heating and cooling give the same positive rate. Format
                    ' "Standard" rounds to two decimals with thousands separators, while AnsBTUHR
                    ' keeps the unrounded value that the conversions use.
                    BTUHR = Format((cp * (MFR * 3600) * Math.Abs(T2 - T1)), "Standard") & " Btu/h"
                    AnsBTUHR = cp * (MFR * 3600) * Math.Abs(T2 - T1)
                    AnsKWL = Format(((AnsBTUHR * (0.000293071))), "Standard") & " kW"
                    AnsBHP = Format(((AnsBTUHR * (0.000393015))), "Standard") & " hp (British)"
                    AnsMHP = Format(((AnsBTUHR * (0.000398466))), "Standard") & " hp (Metric)"
                End If
                If FRComboBox.SelectedItem.Contains("lb/h") Then
                    BTUHR = Format((cp * MFR * Math.Abs(T2 - T1)), "Standard") & " Btu/h"
                    AnsBTUHR = cp * MFR * Math.Abs(T2 - T1)
                    AnsKWL = Format(((AnsBTUHR * (0.000293071))), "Standard") & " kW"
                    AnsBHP = Format(((AnsBTUHR * (0.000393015))), "Standard") & " hp (British)"
                    AnsMHP = Format(((AnsBTUHR * (0.000398466))), "Standard") & " hp (Metric)"
                End If
                If FRComboBox.SelectedItem.Contains("lb/d") Then
                    BTUHR = Format((cp * (MFR / 24) * Math.Abs(T2 - T1)), "Standard") & " Btu/h"
                    AnsBTUHR = cp * (MFR / 24) * Math.Abs(T2 - T1)
                    AnsKWL = Format(((AnsBTUHR * (0.000293071))), "Standard") & " kW"
                    AnsBHP = Format(((AnsBTUHR * (0.000393015))), "Standard") & " hp (British)"
                    AnsMHP = Format(((AnsBTUHR * (0.000398466))), "Standard") & " hp (Metric)"
                End If
                ' Each unit test is a separate If on a substring, so any later block whose text
                ' also matches would overwrite the results of an earlier one.
                If FRComboBox.SelectedItem.Contains("ft3/s") Then
                    BTUHR = Format((cp * (MFR * Den * 3600) * Math.Abs(T2 - T1)), "Standard") & " Btu/h"
                    AnsBTUHR = cp * (MFR * Den * 3600) * Math.Abs(T2 - T1)
                    AnsKWL = Format(((AnsBTUHR * (0.000293071))), "Standard") & " kW"
                    AnsBHP = Format(((AnsBTUHR * (0.000393015))), "Standard") & " hp (British)"
                    AnsMHP = Format(((AnsBTUHR * (0.000398466))), "Standard") & " hp (Metric)"
                End If
                If FRComboBox.SelectedItem.Contains("ft3/h") Then
                    BTUHR = Format((cp * MFR * Den * Math.Abs(T2 - T1)), "Standard") & " Btu/h"
                    AnsBTUHR = cp * MFR * Den * Math.Abs(T2 - T1)
                    AnsKWL = Format(((AnsBTUHR * (0.000293071))), "Standard") & " kW"
                    AnsBHP = Format(((AnsBTUHR * (0.000393015))), "Standard") & " hp (British)"
                    AnsMHP = Format(((AnsBTUHR * (0.000398466))), "Standard") & " hp (Metric)"
                End If
                If FRComboBox.SelectedItem.Contains("ft3/d") Then
                    BTUHR = Format((cp * ((MFR * Den) / 24) * Math.Abs(T2 - T1)), "Standard") & " Btu/h"
                    AnsBTUHR = cp * ((MFR * Den) / 24) * Math.Abs(T2 - T1)
                    AnsKWL = Format(((AnsBTUHR * (0.000293071))), "Standard") & " kW"
                    AnsBHP = Format(((AnsBTUHR * (0.000393015))), "Standard") & " hp (British)"
                    AnsMHP = Format(((AnsBTUHR * (0.000398466))), "Standard") & " hp (Metric)"
                End If

            End If

            ' The SI branch divides cp by 1000 and multiplies by the flow in kg/s and ΔT to get
            ' kW, dividing by 3600 for per-hour and by a further 24 for per-day units; Btu/h is
            ' then kW×3412.14. For example, kg/h with cp 4186, flow 3600 and ΔT 10 gives
            ' 4.186×1×10 = 41.86 kW ≈ 142,832.18 Btu/h.
            If SIUnits = True Then

                If FRComboBox.SelectedItem.Contains("kg/s") Then
                    BTUHR = Format((cp / 1000 * MFR * Math.Abs(T2 - T1)) * 3412.14, "Standard") & " Btu/h"
                    AnsKW = cp / 1000 * MFR * Math.Abs(T2 - T1)
                    AnsKWL = Format((cp / 1000 * MFR * Math.Abs(T2 - T1)), "Standard") & " kW"
                    AnsBHP = Format((AnsKW * (1.34102)), "Standard") & " hp (British)"
                    AnsMHP = Format((AnsKW * (1.35962)), "Standard") & " hp (Metric)"
                End If
                If FRComboBox.SelectedItem.Contains("kg/h") Then
                    BTUHR = Format(((cp / 1000 * (MFR / 3600) * Math.Abs(T2 - T1)) * 3412.14), "Standard") & " Btu/h"
                    AnsKW = cp / 1000 * (MFR / 3600) * Math.Abs(T2 - T1)
                    AnsKWL = Format((cp / 1000 * (MFR / 3600) * Math.Abs(T2 - T1)), "Standard") & " kW"
                    AnsBHP = Format((AnsKW * (1.34102)), "Standard") & " hp (British)"
                    AnsMHP = Format((AnsKW * (1.35962)), "Standard") & " hp (Metric)"
                End If


                If FRComboBox.SelectedItem.Contains("kg/d") Then
                    BTUHR = Format(((cp / 1000 * (MFR / 3600) * (1 / 24) * Math.Abs(T2 - T1)) * 3412.14), "Standard") & " Btu/h"
                    AnsKW = cp / 1000 * (MFR / 3600) * (1 / 24) * Math.Abs(T2 - T1)
                    AnsKWL = Format((cp / 1000 * (MFR / 3600) * (1 / 24) * Math.Abs(T2 - T1)), "Standard") & " kW"
                    AnsBHP = Format((AnsKW * (1.34102)), "Standard") & " hp (British)"
                    AnsMHP = Format((AnsKW * (1.35962)), "Standard") & " hp (Metric)"
                End If


                ' Volumetric SI units are multiplied by Den to turn m3 into kg before the same kW
                ' formula is applied.
                If FRComboBox.SelectedItem.Contains("m3/s") Then
                    BTUHR = Format(((cp / 1000 * MFR * Den * Math.Abs(T2 - T1)) * 3412.14), "Standard") & " Btu/h"
                    AnsKW = cp / 1000 * MFR * Den * Math.Abs(T2 - T1)
                    AnsKWL = Format((cp / 1000 * MFR * Den * Math.Abs(T2 - T1)), "Standard") & " kW"
                    AnsBHP = Format((AnsKW * (1.34102)), "Standard") & " hp (British)"
                    AnsMHP = Format((AnsKW * (1.35962)), "Standard") & " hp (Metric)"
                End If
                If FRComboBox.SelectedItem.Contains("m3/h") Then
                    BTUHR = Format(((cp / 1000 * ((MFR * Den) / 3600) * Math.Abs(T2 - T1)) * 3412.14), "Standard") & " Btu/h"
                    AnsKW = (cp / 1000) * ((MFR * Den) / 3600) * Math.Abs(T2 - T1)
                    AnsKWL = Format(((cp / 1000) * ((MFR * Den) / 3600) * Math.Abs(T2 - T1)), "Standard") & " kW"
                    AnsBHP = Format((AnsKW * (1.34102)), "Standard") & " hp (British)"
                    AnsMHP = Format((AnsKW * (1.35962)), "Standard") & " hp (Metric)"
                End If
                
                If FRComboBox.SelectedItem.Contains("m3/d") Then
                    BTUHR = Format(((cp / 1000 * ((MFR * Den) / 3600) * (1 / 24) * Math.Abs(T2 - T1)) * 3412.14), "Standard") & " Btu/h"
                    AnsKW = ((cp / 1000) * ((MFR * Den) / 3600) * (1 / 24) * Math.Abs(T2 - T1))
                    AnsKWL = Format((cp / 1000 * ((MFR * Den) / 3600) * (1 / 24) * Math.Abs(T2 - T1)), "Standard") & " kW"
                    AnsBHP = Format((AnsKW * (1.34102)), "Standard") & " hp (British)"
                    AnsMHP = Format((AnsKW * (1.35962)), "Standard") & " hp (Metric)"

                End If

            End If

            ' If neither unit system flag is set, or no unit text matches, these four strings are
            ' not assigned in this call, and the label shows whatever values they already hold.
            AnsLabel2.Text = BTUHR & vbNewLine & vbNewLine & AnsKWL & vbNewLine & vbNewLine & AnsBHP & vbNewLine & vbNewLine & AnsMHP

        Catch ex As Exception
            MsgBox("An Error has occurred " & ex.Message, vbCritical)
        End Try
    End Sub

End Class
