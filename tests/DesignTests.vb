''' <summary>
''' Walks the design path through the shared default forms: DesignInput opens frmDesignInput from
''' the main window and types the values, then each test presses Enter or clicks a button and reads
''' the shown text or the module values. With W 0.1 and D 1 the index is 1 / 0.1 = 10, while D 0.3
''' gives 3 and D 2 gives 20, both outside 4 to 16, and neither opens the results. An Enter in the
''' results runs a Modify sub that replaces the form, so the tests fetch My.Forms.frmDesignResults
''' again afterwards. The steps of WrongValuesShowTheirRule depend on their order, because the input
''' boxes keep their text between clicks.
''' </summary>
Public Class DesignTests

    ' From the main window to frmDesignInput with the four values typed.
    Private Function DesignInput(wire As String, diameter As String, load As String) As frmDesignInput
        StartProgram().cmdDesign.PerformClick()
        Dim input = My.Forms.frmDesignInput
        input.txtW.Text = wire
        input.txtD.Text = diameter
        input.txtP.Text = load
        Return input
    End Function

    <Fact>
    Public Sub DesignFromInputToResults()
        Dim input = DesignInput("0.1", "1", "10")
        Assert.False(My.Forms.frmChoice.Visible)
        Assert.Equal("11.5E+06", input.txtG.Text)

        PressEnter(input.txtP)

        Dim results = My.Forms.frmDesignResults
        Assert.True(results.Visible)
        Assert.False(input.Visible)
        Assert.Equal("10.00", results.lblC.Text)
        Assert.Equal("1.1448", results.lblK.Text)
        Assert.Equal("0.9000", results.txtID.Text)
        Assert.Equal(1.1448, K, 4)

        results.cmdBack.PerformClick()
        Assert.True(input.Visible)
        input.cmdBack.PerformClick()
        Assert.True(My.Forms.frmChoice.Visible)
    End Sub

    <Fact>
    Public Sub EditInResultsGoesThroughModify()
        DesignInput("0.1", "1", "10").cmdOk.PerformClick()
        Dim results = My.Forms.frmDesignResults
        Assert.Equal("143.75", results.txtR.Text)

        results.txtN.Text = "5"
        PressEnter(results.txtN)

        ' ModifyN closed the form and showed a fresh one with the new rate and free length.
        Dim shown = My.Forms.frmDesignResults
        Assert.NotSame(results, shown)
        Assert.True(shown.Visible)
        Assert.Equal("5.00", shown.txtN.Text)
        Assert.Equal("28.75", shown.txtR.Text)
        Assert.Equal("1.0478", shown.txtF.Text)
    End Sub

    <Fact>
    Public Sub WrongValuesShowTheirRule()
        Dim input = DesignInput("abc", "1", "10")
        input.cmdOk.PerformClick()
        Assert.Equal("Enter numeric value only.", ErrorShown())

        input.txtW.Text = "0"
        input.cmdOk.PerformClick()
        Assert.Equal("All values must be greater than 0", ErrorShown())

        input.txtW.Text = "0.1"
        input.txtD.Text = "0.3"
        input.cmdOk.PerformClick()
        Assert.Equal("Spring index must be > = 4 and < = 16" & vbLf & "Current value = 3", ErrorShown())
        Assert.False(My.Forms.frmDesignResults.Visible)

        input.txtD.Text = "1"
        input.cmdOk.PerformClick()
        Dim results = My.Forms.frmDesignResults
        results.txtF.Text = "x"
        PressEnter(results.txtF)
        Assert.Equal("Enter numeric value only.", ErrorShown())

        results.txtF.Text = "0.1"
        PressEnter(results.txtF)
        Assert.Equal("Free length must be greater than 2 times wire diameter", ErrorShown())

        results.txtD.Text = "2"
        PressEnter(results.txtD)
        Assert.Equal("Spring index must be > = 4 and < = 16" & vbLf & "Current value = 20", ErrorShown())
    End Sub

    <Fact>
    Public Sub MaterialModulusReachesTheGBox()
        Dim input = DesignInput("0.1", "1", "10")
        input.cmdHelp.PerformClick()

        Dim material = My.Forms.frmMaterial
        Assert.True(material.Visible)
        material.lstMaterial.SelectedIndex = material.lstMaterial.FindString("Monel 400")
        material.cmdOk.PerformClick()

        Assert.False(material.Visible)
        Assert.Equal("9.5E+06", input.txtG.Text)
        Assert.Equal("0.1", input.txtW.Text)
        Assert.Equal("1", input.txtD.Text)
        Assert.Equal("10", input.txtP.Text)
    End Sub

End Class
