Imports System.Collections.Concurrent
Imports System.Globalization
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports HeatDutyCalc

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's own forms, the My.Forms default instances, as a user would: radio buttons
''' checked, boxes filled, a flow unit selected and buttons clicked. Every test runs on one
''' long-lived UI thread, so the forms always live on the thread that made them.
''' </summary>
Public Class CalculatorTests

    Private Shared ReadOnly Jobs As New BlockingCollection(Of Action)()

    Shared Sub New()
        Dim uiThread As New Thread(Sub()
                                       Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
                                       For Each job In Jobs.GetConsumingEnumerable()
                                           job()
                                       Next
                                   End Sub)
        uiThread.IsBackground = True
        uiThread.SetApartmentState(ApartmentState.STA)
        uiThread.Start()
    End Sub

    Private Shared ReadOnly Property Forms As HeatDutyCalc.My.MyProject.MyForms
        Get
            Return HeatDutyCalc.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Runs body on the UI thread, then closes every form of the program.</summary>
    Private Shared Sub OnUi(body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim()
            Jobs.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ExceptionDispatchInfo.Capture(ex)
                         Finally
                             KeepOpenForms()
                             Forms.LatentHeat = Nothing
                             Forms.Sensibleheat = Nothing
                             Forms.Main = Nothing
                             Forms.Loader = Nothing
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ' Every form opened stays referenced to the end of the run, so that Mono never finalizes its
    ' fonts on another thread while the UI thread makes new ones: libgdiplus can then free a font
    ' family twice and abort the run.
    Private Shared ReadOnly KeptForms As New List(Of Form)()

    Private Shared Sub KeepOpenForms()
        KeptForms.AddRange(Application.OpenForms.Cast(Of Form)())
    End Sub

    ''' <summary>Clicks button and returns the text of the message box it opens, closing it; Nothing if none opens.</summary>
    Private Shared Function MessageOf(button As Button) As String
        Dim text As String = Nothing
        Using timer As New System.Windows.Forms.Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                                       If box Is Nothing Then Exit Sub
                                       KeptForms.Add(box)
                                       text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                                       box.Close()
                                   End Sub
            timer.Start()
            button.PerformClick()
        End Using
        Return text
    End Function

    ''' <summary>Shows Main, makes its three choices ("" leaves a group unchosen) and clicks Next.</summary>
    Private Shared Function ChooseAndNext(units As String, heat As String, flow As String) As String
        Forms.Main.Show()
        Application.DoEvents()
        With Forms.Main
            .SIUnitsRadioButton.Checked = (units = "SI")
            .USRadioButton.Checked = (units = "US")
            .LHRadioButton.Checked = (heat = "LH")
            .SHRadioButton.Checked = (heat = "SH")
            .MFRadioButton.Checked = (flow = "MF")
            .VFRadioButton.Checked = (flow = "VF")
            Dim message = MessageOf(.NextButton)
            KeepOpenForms()
            Return message
        End With
    End Function

    ''' <summary>The calculation screen's boxes in input order, its flow-unit list, buttons and answer.</summary>
    Private Shared Function Screen(heat As String) As (Form As Form, Boxes As TextBox(), Units As ComboBox, Calculate As Button, Clear As Button, Back As Button, Answer As Label)
        If heat = "LH" Then
            With Forms.LatentHeat
                Return (Forms.LatentHeat, { .FRTextBox, .EnthalpyTextBox, .DensityTextBox}, .FRComboBox, .CalculateButton, .ClearButton, .BackButton, .AnsLabel)
            End With
        End If
        With Forms.Sensibleheat
            Return (Forms.Sensibleheat, { .FRTextBox, .SHCTextBox, .TempInTextBox, .Temp2TextBox, .DensityTextBox}, .FRComboBox, .CalculateButton, .ClearButton, .BackButton, .AnsLabel2)
        End With
    End Function

    ''' <summary>
    ''' Opens the heat screen for units and flow, fills its boxes with the ";"-separated inputs (flow
    ''' rate, then enthalpy, or heat capacity and the two temperatures, then density), selects unit
    ''' and clicks Calculate. Returns the message shown, or Nothing.
    ''' </summary>
    Private Shared Function Calculate(heat As String, units As String, flow As String, unit As String, inputs As String) As String
        Assert.Null(ChooseAndNext(units, heat, flow))
        Dim parts = Screen(heat)
        Dim values = inputs.Split(";"c)
        For i = 0 To values.Length - 1
            parts.Boxes(i).Text = values(i)
        Next
        parts.Units.SelectedItem = unit
        Return MessageOf(parts.Calculate)
    End Function

    ''' <summary>The four figures of the answer: Btu/h, kW, hp (British) and hp (Metric).</summary>
    Private Shared Function Figures(heat As String) As Double()
        Dim lines = Screen(heat).Answer.Text.Split({vbNewLine}, StringSplitOptions.RemoveEmptyEntries)
        Return lines.Select(Function(line) Double.Parse(line.Split(" "c)(0), CultureInfo.InvariantCulture)).ToArray()
    End Function

    Private Shared Sub AssertSameFigures(expected As Double(), actual As Double())
        Assert.Equal(4, actual.Length)
        For i = 0 To 3
            Assert.InRange(actual(i), expected(i) * 0.9999, expected(i) * 1.0001)
        Next
    End Sub

    <Fact>
    Public Sub StartScreen_HidesTheLoaderWhenMainLoads()
        OnUi(Sub()
                 Forms.Loader.Show()
                 Forms.Main.Show()
                 Assert.False(Forms.Loader.Visible)
                 Assert.True(Forms.Main.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub UnitChoice_LeavesExactlyOneUnitSystemTrue()
        OnUi(Sub()
                 Forms.Main.Show()
                 Forms.Main.USRadioButton.Checked = True
                 Assert.True(Units.USUnits)
                 Assert.False(Units.SIUnits)
                 Forms.Main.SIUnitsRadioButton.Checked = True
                 Assert.True(Units.SIUnits)
                 Assert.False(Units.USUnits)
             End Sub)
    End Sub

    <Theory>
    <InlineData("", "LH", "MF", "Please select unit of measurements")>
    <InlineData("SI", "", "MF", "Please select type of heat")>
    <InlineData("SI", "LH", "", "Please select flow type")>
    Public Sub Next_WithAGroupUnchosen_ShowsItsMessageAndOpensNothing(units As String, heat As String, flow As String, message As String)
        OnUi(Sub()
                 Assert.Equal(message, ChooseAndNext(units, heat, flow))
                 Assert.False(Forms.LatentHeat.Visible)
                 Assert.False(Forms.Sensibleheat.Visible)
             End Sub)
    End Sub

    <Theory>
    <InlineData("LH", "SH")>
    <InlineData("SH", "LH")>
    Public Sub Next_OpensTheChosenScreenAndClosesTheOther(heat As String, other As String)
        OnUi(Sub()
                 ChooseAndNext("SI", other, "MF")
                 Dim otherScreen = Screen(other).Form
                 Assert.True(otherScreen.Visible)
                 ChooseAndNext("SI", heat, "MF")
                 Assert.True(Screen(heat).Form.Visible)
                 Assert.False(otherScreen.Visible)
             End Sub)
    End Sub

    <Theory>
    <InlineData("SI", "MF", "kg/h kg/s kg/d", "kJ/kg", "J/kg K", "K", "kg/m3")>
    <InlineData("SI", "VF", "m3/h m3/s m3/d", "kJ/kg", "J/kg K", "K", "kg/m3")>
    <InlineData("US", "MF", "lb/h lb/s lb/d", "Btu/lb", "Btu/lb F", "F", "lb/ft3")>
    <InlineData("US", "VF", "ft3/h ft3/s ft3/d", "Btu/lb", "Btu/lb F", "F", "lb/ft3")>
    Public Sub Screens_ShowTheUnitsOfTheChoice(units As String, flow As String, flowUnits As String, enthalpy As String, heatCapacity As String, temperature As String, density As String)
        ' Each screen is first opened for the other units and flow, so Next must reload it.
        Dim otherUnits = If(units = "SI", "US", "SI"), otherFlow = If(flow = "MF", "VF", "MF")
        OnUi(Sub()
                 ChooseAndNext(otherUnits, "LH", otherFlow)
                 ChooseAndNext(units, "LH", flow)
                 With Forms.LatentHeat
                     Assert.Equal(flowUnits, String.Join(" ", .FRComboBox.Items.Cast(Of String)()))
                     Assert.Equal(enthalpy, .EnthalpyUnitLabel.Text)
                     Assert.Equal(density, .DensityUnitLabel.Text)
                     Assert.Equal(flow = "VF", .DensityTextBox.Enabled)
                 End With
                 ChooseAndNext(otherUnits, "SH", otherFlow)
                 ChooseAndNext(units, "SH", flow)
                 With Forms.Sensibleheat
                     Assert.Equal(flowUnits, String.Join(" ", .FRComboBox.Items.Cast(Of String)()))
                     Assert.Equal(heatCapacity, .SHCUnitLabel.Text)
                     Assert.Equal(temperature, .TempInUnitLabel.Text)
                     Assert.Equal(temperature, .Temp2UnitLabel.Text)
                     Assert.Equal(density, .DensityUnitLabel.Text)
                     Assert.Equal(flow = "VF", .DensityTextBox.Enabled)
                 End With
             End Sub)
    End Sub

    ' The worked examples in the comments of LatentHeat.vb and Sensibleheat.vb; the sensible ones
    ' run one cooling and one heating, which give the duty as a magnitude.
    <Theory>
    <InlineData("LH", "SI", "kg/s", "2;100", "682,428.00 Btu/h|200.00 kW|268.20 hp (British)|271.92 hp (Metric)")>
    <InlineData("LH", "US", "lb/s", "2;100", "720,000.00 Btu/h|211.01 kW|282.97 hp (British)|286.90 hp (Metric)")>
    <InlineData("SH", "SI", "kg/s", "2;4180;300;290", "285,254.90 Btu/h|83.60 kW|112.11 hp (British)|113.66 hp (Metric)")>
    <InlineData("SH", "US", "lb/h", "1000;0.5;50;100", "25,000.00 Btu/h|7.33 kW|9.83 hp (British)|9.96 hp (Metric)")>
    Public Sub Calculate_GivesTheWorkedExamples(heat As String, units As String, unit As String, inputs As String, answer As String)
        OnUi(Sub()
                 Assert.Null(Calculate(heat, units, "MF", unit, inputs))
                 Assert.Equal(answer.Replace("|", vbNewLine & vbNewLine), Screen(heat).Answer.Text)
             End Sub)
    End Sub

    ' The same flow written per second, per hour and per day gives the same duty in every unit.
    ' Mass flow leaves the disabled density box empty, which it never reads.
    <Theory>
    <InlineData("LH", "SI", "MF", "kg")>
    <InlineData("LH", "SI", "VF", "m3")>
    <InlineData("LH", "US", "MF", "lb")>
    <InlineData("LH", "US", "VF", "ft3")>
    <InlineData("SH", "SI", "MF", "kg")>
    <InlineData("SH", "SI", "VF", "m3")>
    <InlineData("SH", "US", "MF", "lb")>
    <InlineData("SH", "US", "VF", "ft3")>
    Public Sub Calculate_GivesTheSameDutyPerSecondHourAndDay(heat As String, units As String, flow As String, quantity As String)
        OnUi(Sub()
                 Dim rest = If(heat = "LH", ";100", ";1000;70;20") & If(flow = "VF", ";3", ";")
                 Calculate(heat, units, flow, quantity & "/s", "20" & rest)
                 Dim perSecond = Figures(heat)
                 Calculate(heat, units, flow, quantity & "/h", "72000" & rest)
                 AssertSameFigures(perSecond, Figures(heat))
                 Calculate(heat, units, flow, quantity & "/d", "1728000" & rest)
                 AssertSameFigures(perSecond, Figures(heat))
             End Sub)
    End Sub

    ' A volumetric flow times its density gives the same duty as that mass flow.
    <Theory>
    <InlineData("LH", "SI", "m3/s", "kg/s")>
    <InlineData("LH", "US", "ft3/s", "lb/s")>
    <InlineData("SH", "SI", "m3/s", "kg/s")>
    <InlineData("SH", "US", "ft3/s", "lb/s")>
    Public Sub Calculate_VolumetricFlowWithDensityMatchesMassFlow(heat As String, units As String, volumeUnit As String, massUnit As String)
        OnUi(Sub()
                 Dim rest = If(heat = "LH", ";100", ";1000;70;20")
                 Calculate(heat, units, "MF", massUnit, "60" & rest)
                 Dim mass = Figures(heat)
                 Calculate(heat, units, "VF", volumeUnit, "20" & rest & ";3")
                 AssertSameFigures(mass, Figures(heat))
             End Sub)
    End Sub

    ' An empty or non-numeric box, an empty density box for volumetric flow, or no flow unit (box
    ' -1) shows the error message and leaves the last answer.
    <Theory>
    <InlineData("LH", "MF", "kg/s", "2;100", 0, "")>
    <InlineData("SH", "MF", "kg/s", "2;4180;300;290", 2, "warm")>
    <InlineData("SH", "VF", "m3/s", "2;4180;300;290;3", 4, "")>
    <InlineData("LH", "MF", "kg/s", "2;100", -1, "")>
    Public Sub Calculate_WithABadInput_ShowsTheErrorAndKeepsTheAnswer(heat As String, flow As String, unit As String, inputs As String, box As Integer, text As String)
        OnUi(Sub()
                 Assert.Null(Calculate(heat, "SI", flow, unit, inputs))
                 Dim parts = Screen(heat)
                 Dim answer = parts.Answer.Text
                 If box < 0 Then parts.Units.SelectedIndex = -1 Else parts.Boxes(box).Text = text
                 Assert.StartsWith("An Error has occurred ", MessageOf(parts.Calculate))
                 Assert.Equal(answer, parts.Answer.Text)
             End Sub)
    End Sub

    <Theory>
    <InlineData("LH")>
    <InlineData("SH")>
    Public Sub ClearEmptiesTheScreen_BackClosesItAndShowsMain(heat As String)
        OnUi(Sub()
                 Calculate(heat, "US", "VF", "ft3/h", If(heat = "LH", "2;100;3", "2;0.5;50;100;3"))
                 Dim parts = Screen(heat)
                 Assert.NotEqual("", parts.Answer.Text)
                 parts.Clear.PerformClick()
                 Assert.All(parts.Boxes, Sub(b) Assert.Equal("", b.Text))
                 Assert.Equal("", parts.Answer.Text)
                 Forms.Main.Hide()
                 parts.Back.PerformClick()
                 Assert.False(parts.Form.Visible)
                 Assert.True(Forms.Main.Visible)
             End Sub)
    End Sub

End Class
