''' <summary>
''' Both point totals live only in the text boxes and are re-parsed with CInt on every use.
''' </summary>
Public Class Form1
    Private Sub btnSpin_Click(sender As Object, e As EventArgs) Handles btnSpin.Click
        ' btnSpin stays disabled until btnInit runs, so txtYourPoints already holds a number when
        ' this is parsed.
        If CInt(txtYourPoints.Text) >= 100 Then
            'Only allow spinning at >= 100 since that's the cost basis below!
            txtYourPoints.Text = CInt(txtYourPoints.Text) - 100
            'Immediately minus the points to force gambling.
            btnSpin.Enabled = False
            'Has to be false since it cannot be spammed!
            txtSpin1.Text = "?"
            txtSpin2.Text = "?"
            txtSpin3.Text = "?"
            'Initial blanks for the first spin (Could be shortened with arrays but unnecc in this situation)
            Dim Your_Scores() As String = {"a", "b", "c", "d", "e", "f"}
            'Initialises an array for the random pull
            txtWinnings.Text = ""
            'Resets txtWinnings (unchanged until after win calc)
            Dim spin1 As String = Your_Scores(GetRandom(0, 6))
            ' All three symbols are drawn before the animation, so the delays only reveal results
            ' and never change them.
            Dim spin2 As String = Your_Scores(GetRandom(0, 6))
            Dim spin3 As String = Your_Scores(GetRandom(0, 6))
            'Defines the spin1/2/3 and happens BEFORE that pbar and 2 twaits so pbar & spin accuracy
            pbarSpin.Value = 0
            'Resets the pbar just in case a crash happened where final sleep doesn't fire
            pbarSpin.Value = 33
            'Lengthwise equal to the twaits before, for "animated" animation
            txtSpin1.Text = spin1
            ' About two seconds between reveals, matching the bar's thirds.
            Wait(2)
            pbarSpin.Value = 67
            'Lengthwise equal to the twaits before, for "animated" animation
            txtSpin2.Text = spin2
            Wait(2)
            pbarSpin.Value = 100
            'Lengthwise equal to the twaits before, for "animated" animation
            txtSpin3.Text = spin3

            ' Order in this array doesn't matter; only how many times each letter appears is
            ' scored.
            Dim RewardCheck As String() = {spin1, spin2, spin3}
            'Defines the array as the 3 spins

            Dim ra As Integer = 0
            Dim rb As Integer = 0
            Dim rc As Integer = 0
            Dim rd As Integer = 0
            Dim re As Integer = 0
            Dim rf As Integer = 0
            'Initial counters so the check knows what to count
            For i As Integer = 0 To RewardCheck.Length - 1
                If RewardCheck(i) = "a" Then
                    ra = ra + 1
                End If
                If RewardCheck(i) = "b" Then
                    rb = rb + 1
                End If
                If RewardCheck(i) = "c" Then
                    rc = rc + 1
                End If
                If RewardCheck(i) = "d" Then
                    rd = rd + 1
                End If
                If RewardCheck(i) = "e" Then
                    re = re + 1
                End If
                If RewardCheck(i) = "f" Then
                    rf = rf + 1
                End If
            Next
            'Runs loop to count how many of each letter is in the array and then reward points
            Dim rewards As Integer = 0
            'Sets rewards to 0 so cumulative shows as well as no letter magic exists.

            If ra = 1 Then
                ' Each symbol's count is 0 to 3 and the counts total 3, so at most one branch per
                ' symbol fires; e.g. a, f, f gives 1 + 500 = 501.
                rewards = rewards + 1
            End If
            If ra = 2 Then
                rewards = rewards + 5
            End If
            If ra = 3 Then
                rewards = rewards + 10
            End If
            If rb = 1 Then
                rewards = rewards + 5
            End If
            If rb = 2 Then
                rewards = rewards + 10
            End If
            If rb = 3 Then
                rewards = rewards + 20
            End If
            If rc = 1 Then
                rewards = rewards + 10
            End If
            If rc = 2 Then
                rewards = rewards + 20
            End If
            If rc = 3 Then
                rewards = rewards + 50
            End If
            If rd = 1 Then
                rewards = rewards + 20
            End If
            If rd = 2 Then
                rewards = rewards + 50
            End If
            If rd = 3 Then
                rewards = rewards + 100
            End If
            If re = 1 Then
                rewards = rewards + 50
            End If
            If re = 2 Then
                rewards = rewards + 100
            End If
            If re = 3 Then
                rewards = rewards + 500
            End If
            If rf = 1 Then
                rewards = rewards + 100
            End If
            If rf = 2 Then
                rewards = rewards + 500
            End If
            If rf = 3 Then
                ' f, f, f pays 2000, the most a spin can return; the least is 10 (a, a, a or a, a,
                ' b), so every spin pays back between 10 and 2000 of its 100 cost.
                rewards = rewards + 2000
            End If
            'Checks for reward conditions and cumulatively adds the points
            txtWinnings.Text = rewards & "pts"
            'Adds the reward label junk to show how many points improvement 
            txtYourPoints.Text = CInt(txtYourPoints.Text) + rewards
            'Performs the actual deposit of the points inside "Your Points"
            btnSpin.Enabled = True
            'Reenables the button for gambling
            Console.WriteLine(spin1 & spin2 & spin3 & " ---> " & rewards & "pts")
            'Logs the spin and reward
        Else
            MessageBox.Show("You don't have enough points to spin!", "Points Error")
            Console.WriteLine("Spin ---> Spin Error, not enough points")
        End If
    End Sub

    Private Sub Wait(ByVal seconds As Integer)
        ' The loop runs seconds * 100 + 1 times at 10ms each, so Wait(2) pauses about 2.01 seconds
        ' plus redraw time.
        For i As Integer = 0 To seconds * 100
            System.Threading.Thread.Sleep(10)
            ' DoEvents lets the form repaint between sleeps so each symbol and bar step shows; it
            ' also handles other clicks, which is why btnSpin is disabled for the whole spin.
            Application.DoEvents()
        Next
    End Sub
    'Creates a pseudo-sleep at 10ms and is used in the transition of the boxes/progrssbar 

    Public Function GetRandom(ByVal Min As Integer, ByVal Max As Integer) As Integer
        ' One Random is kept across calls because Static holds it for the life of the form; a
        ' fresh Random per call can repeat values when seeded from the clock in quick succession.
        Static Generator As System.Random = New System.Random()
        ' Max is exclusive, so GetRandom(0, 6) returns 0 to 5 and covers every index of the
        ' six-symbol array.
        Return Generator.Next(Min, Max)
    End Function

    Private Sub btnInit_Click(sender As Object, e As EventArgs) Handles btnInit.Click
        btnSpin.Enabled = True
        btnSpin.BackColor = Color.Indigo
        btnDeposit.Enabled = True
        txtDeposit.Enabled = True
        btnWithdraw.Enabled = True
        txtWithdraw.Enabled = True
        btnInit.Visible = False
        ' Returns 8 to 12, so the starting balance is 800 to 1200 in steps of 100.
        txtCurBal.Text = GetRandom(8, 13) * 100
        ' The pot starts empty, so a withdraw is needed before the first spin.
        txtYourPoints.Text = 0
    End Sub
    'Altered once user has started the system 
    '1. Enables button and makes it looked enabled
    '2. Enables deposit button 
    '3. Makes deposit bar enabled 
    '4. Enables withdraw button 
    '5. Makes withdraw bar enabled
    '6. Remove the start button
    '7. Sets deposit amt to random from 800 -> 1200
    '8. Makes you 0 points

    Private Sub btnDeposit_Click(sender As Object, e As EventArgs) Handles btnDeposit.Click
        Try
            ' VB's And evaluates both sides, so every CInt runs; empty or non-numeric text or a
            ' value past Integer range throws here and lands in the outer Catch.
            If CInt(txtDeposit.Text) <= CInt(txtYourPoints.Text) And CInt(txtYourPoints.Text) > 0 Then
                'Checks to see that at least 1 point exists in txtyourpoints and if the amount exists in your points
                If txtDeposit.Text.Contains("-") = False And txtDeposit.Text.Contains(".") = False Then
                    'Checks for no "." or "-" values
                    Try
                        ' Both fields already parsed in the check above, so this Catch mainly
                        ' covers the arithmetic below failing.
                        Dim DepositAmt As Integer = CInt(txtDeposit.Text)
                        'Tries to see if it's an integer and will defeat the letter requirement for minimization
                        txtYourPoints.Text = CInt(txtYourPoints.Text) - DepositAmt
                        txtCurBal.Text = CInt(txtCurBal.Text) + DepositAmt
                    Catch
                        MessageBox.Show("Please use positive integer values only!", "Deposit Error")
                        'Failsafe to catch if an integer but could mean too large of a value or other errors the above is not meant to catch
                        Console.WriteLine("Points ---> Deposit Error + Catch")
                        'Logs the try-catch error
                    End Try
                Else
                    MessageBox.Show("Please use positive integer values only!", "Deposit Error")
                    'basic failsafe for non-numberics because the above check is only considering letters
                    Console.WriteLine("Points ---> Deposit Error")
                    'Logs the non-numeric error
                End If

            Else
                MessageBox.Show("You don't have enough points to deposit " & txtDeposit.Text & " points!", "Deposit Error")
                'requires more points than you have if gets here to be erroring
                Console.WriteLine("Points ---> Deposit Error")
                'Logs the more points than you have
            End If
        Catch ex As Exception
            MessageBox.Show("Please enter a value without letters!", "Deposit Error")
            'Checks for letters
            Console.WriteLine("Points ---> Deposit Error + Catch")
            'Logs the try-catch error tied to letters
        End Try

    End Sub
    'Depositing verification 
    '1. Check to see if the value pushed before transaction would be equal or less to your points text
    '2. Check to see if the value you want to deposit includes an "."
    '3. Check to see if your deposit amount is an integer
    '4. Check to see there are no special symbols before the integer

    Private Sub btnWithdraw_Click(sender As Object, e As EventArgs) Handles btnWithdraw.Click
        Try
            ' Same rules as deposit, reversed: the amount must not exceed the balance and the
            ' balance must be above zero, so "0" is accepted as a no-op while any balance remains.
            If CInt(txtWithdraw.Text) <= CInt(txtCurBal.Text) And CInt(txtCurBal.Text) > 0 Then
                'Checks to see that the text is less than the current balance field

                If txtWithdraw.Text.Contains("-") = False And txtWithdraw.Text.Contains(".") = False Then
                    'Makes it so you can only take out whole numbers aka no numbers that are negative or have a decimal point
                    Try
                        Dim WithdrawAmt As Integer = CInt(txtWithdraw.Text)
                        txtYourPoints.Text = CInt(txtYourPoints.Text) + WithdrawAmt
                        txtCurBal.Text = CInt(txtCurBal.Text) - WithdrawAmt
                    Catch
                        MessageBox.Show("Please use positive integer values only!", "Withdraw Error")
                        Console.WriteLine("Points ---> Withdraw Error + Catch")
                    End Try
                Else
                    MessageBox.Show("Please use positive integer values only!", "Withdraw Error")
                    Console.WriteLine("Points ---> Withdraw Error")
                End If
            Else
                MessageBox.Show("You don't have enough money secured to withdraw " & txtWithdraw.Text & " points!", "Withdraw Error")
                Console.WriteLine("Points ---> Withdraw Error")
            End If
        Catch ex As Exception
            MessageBox.Show("Please enter a value without letters!", "Withdraw Error")
            Console.WriteLine("Points ---> Withdraw Error + Catch")
        End Try
    End Sub
    'Withdraw verification 
    '1. Check to see if the value pushed before transaction would be equal or less to your current balance text
    '2. Check to see if the value you want to withdraw includes an "."
    '3. Check to see if your withdraw amount is an integer
    '4. Check to see there are no special symbols before the integer

    Private Sub btnHelp_Click(sender As Object, e As EventArgs) Handles btnHelp.Click
        MessageBox.Show("To start, create a Casino Player Account. This will give you a balance of points from which you can withdraw. Once you have withdrawn an amount so Your Points is at 100 or above, you can press the SPIN button. You will be rewarded depending on the outcome and will go straight to Your Points.", "Help")
    End Sub
    'Help dialog 
End Class
