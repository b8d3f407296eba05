''' <summary>
''' Checks the preview that the builder's Publish button opens, and the save done from the preview's
''' own Publish button. Tests reach the builder through Choose, so each one depends on Main's
''' program, product and unit lists. Dialogs are answered by ClickWhenShown timers, and a stopped
''' timer shows that the dialog really appeared.
''' </summary>
Public Class PreviewTests

    Public Sub New()
        Reset()
    End Sub

    <Fact>
    Public Sub NextWritesHeaderAndRowsIntoThePreview()
        Forms.Main.Step_.Value = 5
        Forms.Main.DecimalVal.Value = 1
        ' Choose presses Next only after step and decimals are set, so they reach the Step and
        ' Decimals lines.
        Choose("GRL3", "CC", "%")
        Dim builder = Forms.Color_Table_Builder
        builder.RF_Value.Checked = True
        builder.R.Value = 1 : builder.G.Value = 2 : builder.B.Value = 3
        builder.Add.PerformClick()
        builder.RF_Value.Checked = False
        builder.ColorTypes.SelectedItem = "Color"
        builder.Value.Value = 10
        builder.R.Value = 255 : builder.G.Value = 0 : builder.B.Value = 0
        builder.R2.Value = 0 : builder.G2.Value = 0 : builder.B2.Value = 255
        builder.Add.PerformClick()
        builder.Publish.PerformClick()
        Assert.True(Forms.Preview.Visible)
        ' The RF colour goes on its own line before the rows, and each row joins type, value and
        ' both colours with spaces.
        Assert.Equal({";", ";  CTC for PRIVILIN v1.00", ";  Created using Color Table Creator for PRIVILIN + WSV3",
                      ";  More information: www.examplestudio.example/color-table-creator", ";", "",
                      "Product:     CC", "Units:       %", "Scale:       100", "Step:        5", "Decimals:    1", "",
                      "RF:          1 2 3", "", "Color:  10 255 0 0 0 0 255"}, Forms.Preview.PalFile.Lines)
    End Sub

    <Fact>
    Public Sub NextWithoutUnitShowsErrorAndNoPreview()
        Choose("GRE", "ptor", Nothing)
        Dim errorShown = ClickWhenShown("OK")
        Forms.Color_Table_Builder.Publish.PerformClick()
        Assert.False(errorShown.Enabled)
        Assert.False(Forms.Preview.Visible)
    End Sub

    ''' <summary>
    ''' Each case gives the factor from the product's base unit to the chosen one; for example, one
    ''' metre per second is 2.23694 miles per hour.
    ''' </summary>
    <Theory>
    <InlineData("GRL3", "BR", "dBZ", "1")>
    <InlineData("GRL3", "BV", "M/S", "1")>
    <InlineData("GRL3", "BV", "MPH", "2.23694")>
    <InlineData("GRL3", "SRV", "KTS", "1.94384")>
    <InlineData("GRL3", "SW", "KM/H", "3.6")>
    <InlineData("GRL3", "CC", "%", "100")>
    <InlineData("GRL3", "DOD", "MM", "1")>
    <InlineData("GRL3", "OHP", "CM", "0.1")>
    <InlineData("GRL3", "STP", "IN", "0.0393701")>
    <InlineData("GRE", "snowd", "FT", "0.00328084")>
    <InlineData("GRL3", "ET", "KFT", "3.28084")>
    <InlineData("GRL3", "ET", "MI", "0.621371")>
    <InlineData("GRL3", "ET", "KM", "1")>
    <InlineData("GRL3", "ET", "NM", "0.539957")>
    <InlineData("GRL3", "KDP", "°/KM", "1")>
    <InlineData("GRL3", "KDP", "°/MI", "1.609344")>
    <InlineData("GRL3", "KDP", "°/NM", "1.852")>
    <InlineData("GRE", "mslp", "mb", "1")>
    <InlineData("GRE", "mslp", "in/Hg", "0.02953")>
    <InlineData("GRE", "500h", "m", "1")>
    <InlineData("GRE", "500h", "ft", "3.28084")>
    <InlineData("GRE", "vis", "256", "0")>
    Public Sub ScaleConvertsFromTheProductsUnit(program As String, product As String, unit As String, scale As String)
        ' Reset set the invariant culture, so the factor is written with a dot as the decimal
        ' separator.
        Choose(program, product, unit)
        Forms.Color_Table_Builder.Publish.PerformClick()
        Assert.Contains("Scale:       " & scale, Forms.Preview.PalFile.Lines)
    End Sub

    <Fact>
    Public Sub FinishSavesTheTextToTheChosenFileWithoutBom()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "ctc-test.pal")
        ' A longer existing file makes the overwrite prompt appear and shows that the save
        ' truncates rather than leaving old bytes behind.
        IO.File.WriteAllText(file, New String("x"c, 500))
        Forms.Preview.Show()
        ' The degree sign takes two bytes in UTF-8, so the byte comparison also checks the
        ' encoding.
        Forms.Preview.PalFile.Text = "Units:       °/KM"
        Dim overwrite = ClickWhenShown("OK")
        ' Types the path into the dialog's editable combo box before Save is clicked.
        Dim save = ClickWhenShown("Save",
            Sub(dialog) dialog.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file)
        Forms.Preview.Publish.PerformClick()
        Assert.False(save.Enabled Or overwrite.Enabled)
        Assert.Equal(New Text.UTF8Encoding(False).GetBytes(Forms.Preview.PalFile.Text), IO.File.ReadAllBytes(file))
    End Sub
End Class
