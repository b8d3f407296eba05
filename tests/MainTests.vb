''' <summary>
''' Checks that Main's program radio buttons fill the product list, that a product fills the unit
''' list, and that Next hands step and decimals to the builder.
''' </summary>
Public Class MainTests

    Public Sub New()
        Reset()
    End Sub

    <Fact>
    Public Sub ProgramChoiceFillsProductWithThatProgramsList()
        Dim main = Forms.Main
        main.GR2A.Checked = True
        ' Each program replaces the previous list rather than adding to it, so the count goes 15,
        ' 54, then back down to 14 as the choice moves.
        Assert.Equal(15, main.Product.Items.Count)
        Assert.Contains("HCAS", main.Product.Items.Cast(Of String))
        main.GRE.Checked = True
        Assert.Equal(54, main.Product.Items.Count)
        Assert.Contains("mslp", main.Product.Items.Cast(Of String))
        main.GRL3.Checked = True
        Assert.Equal(14, main.Product.Items.Count)
        Assert.Contains("DOD", main.Product.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub ProductChoiceFillsUnits()
        Dim main = Forms.Main
        main.GRL3.Checked = True
        main.Product.SelectedItem = "BV"
        Assert.Equal({"KM/H", "KTS", "M/S", "MPH"}, main.Unit.Items.Cast(Of String))
        ' GREarth's lowercase names get the same units as their uppercase twins.
        main.GRE.Checked = True
        main.Product.SelectedItem = "br"
        Assert.Equal({"dBZ"}, main.Unit.Items.Cast(Of String))
        main.Product.SelectedItem = "ptor"
        ' A product with no units leaves the list empty instead of keeping the previous product's
        ' dBZ.
        Assert.Empty(main.Unit.Items)
    End Sub

    <Fact>
    Public Sub NextOpensBuilderWithStepAndDecimals()
        Dim main = Forms.Main
        main.Step_.Value = 5
        main.DecimalVal.Value = 2
        main.Continue_.PerformClick()
        Assert.True(Forms.Color_Table_Builder.Visible)
        Assert.False(main.Visible)
        ' Step 5 becomes the value box's increment, and 2 decimals becomes its DecimalPlaces.
        Assert.Equal(5D, Forms.Color_Table_Builder.Value.Increment)
        Assert.Equal(2, Forms.Color_Table_Builder.Value.DecimalPlaces)
    End Sub
End Class
