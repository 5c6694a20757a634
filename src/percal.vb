''' <summary>
''' A Windows form that converts an engine power figure among KW, HP, BHP and PS and a torque figure
''' among NM, kg-F, ft-P and in-P, writing every result to its own label. btnCalc_Click checks the
''' two text boxes and the two unit combo boxes in a fixed order, then fills all four power labels
''' and all four torque labels, mostly rounded to one decimal place. btnClear_Click puts every label
''' back to "0", empties both inputs and returns focus to the power box. btnExit_Click hides the
''' form instead of closing it.
''' </summary>
Public Class percal

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Hide()
    End Sub
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        lblONM.Text = "0"
        lblOKG.Text = "0"
        lblOFT.Text = "0"
        lblOIP.Text = "0"

        lblPKW.Text = "0"
        lblPHP.Text = "0"
        lblPBHP.Text = "0"
        lblPPS.Text = "0"

        txtTorq.Text = ""
        txtPower.Text = ""
        txtPower.Focus()

    End Sub

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click

        ' Checks run in order: power empty, power numeric, torque empty, torque numeric, power
        ' unit, torque unit. The first failure shows a message, focuses that control and leaves
        ' every label unchanged.
        If txtPower.Text = "" Then
            MessageBox.Show("Please enter a power value", "Text Input Error")
            txtPower.Focus()
        Else
            Try
                ' The parsed value is discarded. Input such as "12a" throws, and the Return skips
                ' all later checks and outputs.
                Decimal.Parse(txtPower.Text)
            Catch
                MessageBox.Show("Power must be a numeric value", "Input Format Error")
                txtPower.Focus()
                Return
            End Try


            If txtTorq.Text = "" Then
                MessageBox.Show("Please enter a torque value", "Text Input Error")
                txtTorq.Focus()
            Else
                Try
                    Decimal.Parse(txtTorq.Text)
                Catch
                    MessageBox.Show("Torque must be a numeric value", "Input Format Error")
                    txtTorq.Focus()
                    Return
                End Try


                Dim FPow, FTorq As Decimal

                ' The text is converted implicitly. The Parse checks above reject non-numeric
                ' input before this point.
                FPow = txtPower.Text
                Dim stPowerUnit As String
                FTorq = txtTorq.Text
                Dim stTorqueUnit As String

                ' Only an empty Text is caught here. Text that matches none of the four items
                ' reaches the final Else of each unit branch below.
                If cbPower.Text = "" Then
                    MessageBox.Show("Please select a Power Unit", "Selection Error")
                    cbPower.Focus()
                ElseIf cbTorque.Text = "" Then
                    MessageBox.Show("Please select a Torque Unit", "Selection Error")
                    cbTorque.Focus()
                Else

                    stPowerUnit = CStr(cbPower.SelectedItem)
                    ' HP is kW / 0.745, BHP is 90% of that HP, and PS is kW / 0.735. For example,
                    ' 100 kW gives 134.2 HP, 120.8 BHP and 136.1 PS. Decimal.Round rounds exact
                    ' midpoints to even.
                    If stPowerUnit = "KW" Then
                        lblPKW.Text = CStr(FPow)
                        lblPHP.Text = CStr(Decimal.Round(CDec(FPow / 0.745), 1))
                        lblPBHP.Text = CStr(Decimal.Round(CDec(FPow / 0.745 - 0.1 * (FPow / 0.745)), 1))
                        lblPPS.Text = CStr(Decimal.Round(CDec(FPow / 0.735), 1))

                    ElseIf stPowerUnit = "HP" Then
                        lblPKW.Text = CStr(Decimal.Round(CDec(FPow * 0.745), 1))
                        lblPHP.Text = CStr(FPow)
                        ' PS is HP / 0.986. For example, 200 HP gives 149.0 kW, 180.0 BHP and
                        ' 202.8 PS.
                        lblPBHP.Text = CStr(Decimal.Round(CDec(FPow - 0.1 * FPow), 1))
                        lblPPS.Text = CStr(Decimal.Round(CDec(FPow / 0.986), 1))

                    ElseIf stPowerUnit = "BHP" Then
                        ' HP is taken as BHP plus 10%. For example, 90 BHP gives 99.0 HP, 73.8 kW
                        ' and 100.4 PS.
                        lblPKW.Text = CStr(Decimal.Round(CDec((FPow + 0.1 * FPow) * 0.745), 1))
                        lblPHP.Text = CStr(Decimal.Round(CDec(FPow + 0.1 * FPow), 1))
                        lblPBHP.Text = CStr(FPow)
                        lblPPS.Text = CStr(Decimal.Round(CDec((FPow + 0.1 * FPow) / 0.986), 1))

                    ElseIf stPowerUnit = "PS" Then
                        ' The HP value, PS * 0.986, also feeds the BHP figure at 90% of it.
                        lblPKW.Text = CStr(Decimal.Round(CDec(FPow * 0.735), 1))
                        lblPHP.Text = CStr(Decimal.Round(CDec(FPow * 0.986), 1))
                        lblPBHP.Text = CStr(Decimal.Round(CDec(FPow * 0.986 - 0.1 * (FPow * 0.986)), 1))
                        lblPPS.Text = CStr(FPow)

                    Else
                        MessageBox.Show("Please chose a unit of Measurement and enter a Powervalue.", "Input Error")
                    End If

                    ' Torque conversion runs even after the power branch above showed its unit
                    ' message.
                    stTorqueUnit = CStr(cbTorque.SelectedItem)
                    If stTorqueUnit = "NM" Then
                        ' The entered NM value is rounded here, while the ft-P and in-P branches
                        ' echo their input as entered.
                        lblONM.Text = CStr(Decimal.Round(FTorq, 1))
                        ' For example, 100 NM gives 10.2 kg-F, 73.7 ft-P and 885.1 in-P.
                        lblOKG.Text = CStr(Decimal.Round(CDec(FTorq / 9.807), 1))
                        lblOFT.Text = CStr(Decimal.Round(CDec(FTorq / 1.356), 1))
                        lblOIP.Text = CStr(Decimal.Round(CDec(FTorq * 8.851), 1))

                    ElseIf stTorqueUnit = "kg-F" Then
                        lblONM.Text = CStr(Decimal.Round(CDec(FTorq * 9.807), 1))
                        lblOKG.Text = CStr(Decimal.Round(FTorq, 1))
                        lblOFT.Text = CStr(Decimal.Round(CDec(FTorq * 7.233), 1))
                        lblOIP.Text = CStr(Decimal.Round(CDec(FTorq * 86.8), 1))

                    ElseIf stTorqueUnit = "ft-P" Then
                        lblONM.Text = CStr(Decimal.Round(CDec(FTorq * 1.356), 1))
                        lblOKG.Text = CStr(Decimal.Round(CDec(FTorq / 7.233), 1))
                        lblOFT.Text = CStr(FTorq)
                        ' One ft-P is 12 in-P, so 10 ft-P gives 120.0.
                        lblOIP.Text = CStr(Decimal.Round(CDec(FTorq * 12.0), 1))

                    ElseIf stTorqueUnit = "in-P" Then
                        lblONM.Text = CStr(Decimal.Round(CDec(FTorq / 8.851), 1))
                        lblOKG.Text = CStr(Decimal.Round(CDec(FTorq / 86.8), 1))
                        lblOFT.Text = CStr(Decimal.Round(CDec(FTorq / 12.0), 1))
                        lblOIP.Text = CStr(FTorq)

                    Else
                        MessageBox.Show("Please chose a unit of Measurement and enter a torque value.", "Input Error")
                    End If

                End If

            End If

        End If

    End Sub


End Class
