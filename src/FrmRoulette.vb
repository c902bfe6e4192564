Public Class FrmRoulette
    ''' <summary>
    ''' One generator is kept for the form's life so every spin and every run draws from one
    ''' sequence.
    ''' </summary>
    Private MyRandom As New Random

    ' The btnSimulate_Click function runs the simulation with the number
    ' of samples specified by the user as an integer. The function determines
    ' instances where the player stands to lose money if he/she is betting that 
    ' the ball will land on red. The function determines the average time at which
    ' the player will lose money (at which the spins of the roulette wheel determine 
    ' negative net flows). 
    Private Sub btnSimulate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSimulate.Click

        ' Case where the user does not enter a positive integer as the sample size
        Dim SampleSize As Integer
        Try
            ' CInt rounds a decimal entry, so "2.5" runs 2 samples; only text that cannot convert
            ' reaches the message.
            SampleSize = CInt(txtSampleSize.Text)
        Catch ex As Exception
            MsgBox("Enter a number for the number of samples.")
            Exit Sub
        End Try
        If SampleSize < 1 Then
            MsgBox("Enter a number greater than zero for the number of samples.")
            Exit Sub
        End If

        ' Sim results
        Dim moneyTotal As Integer
        Dim spinResult As Integer
        Dim totalSpinsToLose As Integer
        ' The final / yields a Double, so 3 runs totalling 100 spins report 33.33... spins.
        Dim TotalSpins As Integer = 0

        ' Run simulation for the chosen sample of samples
        For i As Integer = 1 To SampleSize

            ' Each run restarts from the chosen stake; nudStart's minimum of 1 guarantees at least
            ' one spin per run.
            moneyTotal = Convert.ToInt32(nudStart.Value)
            totalSpinsToLose = 0

            ' Run simulation for 1 sample until player loses all his/her money
            While moneyTotal > 0

                ' Total number of spins increases as long as the player still has money.
                totalSpinsToLose = totalSpinsToLose + 1

                ' The wheel is spun in the simulation by determining a random integer
                ' with each spin of the wheel. The possible values of the random integer
                ' represent the 38 possible values/numbers/colors that the roulette wheel 
                ' may display from a given spin of the wheel.
                spinResult = MyRandom.Next(1, 39)
                ' Next's upper bound is exclusive, so spinResult is 1 to 38: 18 red, 18 black and
                ' two green values, giving red a win chance of 18/38, about 47.4%.
                Select Case spinResult
                    ' These 18 numbers must match the red pockets of the wheel; a value listed in
                    ' no case would leave the money unchanged for that spin.
                    Case 1, 3, 5, 7, 9, 12, 14, 16, 18, 19, 21, 23, 25, 27, 30, 32, 34, 36
                        ' Positive results for betting on "red": Spinning a result of red.
                        moneyTotal = moneyTotal + 1
                    Case 2, 4, 6, 8, 10, 11, 13, 15, 17, 20, 22, 24, 26, 28, 29, 31, 33, 35
                        ' Negative results for betting on "red": Spinning a result of black.
                        moneyTotal = moneyTotal - 1
                    Case 37, 38
                        ' Negative results for betting on "red": Spinning a "green"/"0"/"double 0" result.
                        moneyTotal = moneyTotal - 1
                End Select
            End While

            ' Store the time of loss of money for each simulation run in a listbox 
            lstSpins.Items.Add(totalSpinsToLose)

            ' Sums the spins of all simulations together for an average
            TotalSpins = TotalSpins + totalSpinsToLose
        Next

        ' Display average number of spins before the player runs out of money
        ' TotalSpins = total spins in all simulations and SampleSize is the total number of sim runs.
        lblresult.Text = "Using a sample size of " & SampleSize & " and a starting amount of " & _
            Format(nudStart.Value, "Currency") & ", the player would lose on average after " & TotalSpins / SampleSize & " spins of the wheel."
    End Sub

    ' Clears results once the user starts typing in initial starting price
    Private Sub nudStart_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudStart.ValueChanged
        ' Any input change clears old results so the list never mixes runs from different
        ' settings.
        lblresult.Text = ""
        lstSpins.Items.Clear()
    End Sub

    ' Clears results once any keys are pressed while focus is on the textbox 
    ' which has sample size information in it. 
    Private Sub txtSampleSize_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSampleSize.TextChanged
        lblresult.Text = ""
        lstSpins.Items.Clear()
    End Sub

    ' Clears results once the user clicks on the "CLEAR" button
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        lblresult.Text = ""
        lstSpins.Items.Clear()
    End Sub
End Class
