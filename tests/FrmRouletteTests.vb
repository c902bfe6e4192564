' Drives the main form as a user does; needs a display (xvfb-run) and LANG=en_US.UTF-8 for "$".
Public Class FrmRouletteTests

    ''' <summary>
    ''' Shows a form and clicks Simulate with its default inputs, failing early unless spins were
    ''' listed, so callers start with results on screen; each caller disposes the form through
    ''' Using.
    ''' </summary>
    Private Shared Function SimulatedForm() As FrmRoulette
        Dim form As New FrmRoulette
        form.Show()
        form.btnSimulate.PerformClick()
        Assert.NotEmpty(form.lstSpins.Items)
        Return form
    End Function

    ''' <summary>
    ''' Both the spin list and the result label must be empty for the form to count as cleared.
    ''' </summary>
    Private Shared Sub AssertCleared(ByVal form As FrmRoulette)
        Assert.Empty(form.lstSpins.Items)
        Assert.Equal("", form.lblresult.Text)
    End Sub

    <Fact>
    Public Sub StartShowsTheWheelImageFromTheResources()
        Using form As New FrmRoulette
            form.Show()
            Assert.NotNull(form.PictureBox1.Image)
        End Using
    End Sub

    <Fact>
    Public Sub SimulateListsEachRunAndTheirMean()
        Using form As New FrmRoulette
            form.Show()
            form.nudStart.Value = 5
            form.txtSampleSize.Text = "20"
            form.btnSimulate.PerformClick()
            ' The Cast requires every list item to be an Integer; any other item type throws here.
            Dim spins = form.lstSpins.Items.Cast(Of Integer)().ToList()
            Assert.Equal(20, spins.Count)
            ' Every spin moves the money by one dollar, so a run ends after start + 2k spins.
            Assert.All(spins, Sub(s) Assert.True(s >= 5 AndAlso (s - 5) Mod 2 = 0, s.ToString()))
            ' The expected text appends the Double mean directly, so a mean of 9 appears as "9".
            Assert.Equal("Using a sample size of 20 and a starting amount of $5.00, the player would lose on average after " &
                         spins.Average() & " spins of the wheel.", form.lblresult.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesListAndResult()
        Using form = SimulatedForm()
            form.btnClear.PerformClick()
            AssertCleared(form)
        End Using
    End Sub

    <Fact>
    Public Sub ChangedInputClearsOldResults()
        Using form = SimulatedForm()
            ' Each input change is tested on its own fresh form, so one clearing cannot hide the
            ' other.
            form.nudStart.Value = 20
            AssertCleared(form)
        End Using
        Using form = SimulatedForm()
            form.txtSampleSize.Text = "7"
            AssertCleared(form)
        End Using
    End Sub
End Class
