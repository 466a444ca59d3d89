''' <summary>
''' The start form has the user choose a unit system, a heat type and a flow type, then opens the
''' latent-heat or sensible-heat calculation screen to match. The unit radio buttons write two
''' opposite flags on the shared Units object as soon as either is checked. Next only opens a screen
''' once all three choices are made. Loading hides the Loader form, and two link labels open web
''' pages.
''' </summary>
Public Class Main


    ''' <summary>
    ''' Only the newly checked button acts; the partner button's handler sets the flags the other
    ''' way, so SIUnits and USUnits stay opposite.
    ''' </summary>
    Private Sub SIUnitsRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SIUnitsRadioButton.CheckedChanged
        Try
            If SIUnitsRadioButton.Checked = True Then
                Units.SIUnits = True
                Units.USUnits = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub USRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USRadioButton.CheckedChanged
        If USRadioButton.Checked = True Then
            Units.USUnits = True
            Units.SIUnits = False
        End If
    End Sub

    Private Sub NextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextButton.Click
        Try

            ' The first pair with nothing checked shows its message and stops, so no screen opens
            ' until all three choices exist.
            If SIUnitsRadioButton.Checked = False And USRadioButton.Checked = False Then
                MsgBox("Please select unit of measurements", , "Error")
                Exit Sub
            End If

            If SHRadioButton.Checked = False And LHRadioButton.Checked = False Then
                MsgBox("Please select type of heat", , "Error")
                Exit Sub
            End If
            If VFRadioButton.Checked = False And MFRadioButton.Checked = False Then
                MsgBox("Please select flow type", , "Error")
                Exit Sub
            End If
            ' The flow type is only required here and plays no part in picking the screen.
            If LHRadioButton.Checked = True Then


                ' The chosen screen is closed first, so that it loads the current choices when it
                ' is shown. Showing one calculation screen closes the other, while this start
                ' screen stays open.
                LatentHeat.Close()
                LatentHeat.Visible = True
                Sensibleheat.Close()

            End If
            If SHRadioButton.Checked = True Then
                Sensibleheat.Close()
                Sensibleheat.Visible = True
                LatentHeat.Close()
            End If

        Catch ex As Exception
            ' Failures while closing or showing the screens are reported instead of ending the
            ' program.
            MsgBox("An Error has occurred " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        Application.Exit()
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' If the browser cannot be started, the click is silently ignored.
        On Error Resume Next
        System.Diagnostics.Process.Start("www.garretor.net")
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        On Error Resume Next
        System.Diagnostics.Process.Start("www.garretor.com")
    End Sub

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Errors while hiding the Loader form are ignored, so the start screen still loads.
        On Error Resume Next
        Loader.Visible = False
    End Sub
End Class
