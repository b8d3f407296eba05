''' <summary>
''' Lets the user pick a product code and then a unit before moving on to Color_Table_Builder. Each
''' of the three CheckedChanged handlers replaces the whole Product list with its own fixed set of
''' codes. Choosing an entry in Product fires Product_SelectedIndexChanged, which refills Unit with
''' the units listed for that code. Unit therefore follows the current Product selection, which
''' follows whichever handler ran last. Continue_ shows the next form and hides this one, Cancel
''' ends the program, and Load hides Splash.
''' </summary>
Public Class Main

    ''' <summary>
    ''' Runs on every change of checked state, whether GRL3 became checked or unchecked. Each run
    ''' clears Product first, so these fourteen codes replace the existing list rather than being
    ''' appended to it.
    ''' </summary>
    Private Sub GRL3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles GRL3.CheckedChanged
        Product.Items.Clear()
        Product.Items.Add("BR")
        Product.Items.Add("BV")
        Product.Items.Add("CC")
        Product.Items.Add("DOD")
        Product.Items.Add("DSD")
        Product.Items.Add("ET")
        Product.Items.Add("HCA")
        Product.Items.Add("KDP")
        Product.Items.Add("OHP")
        Product.Items.Add("SRV")
        Product.Items.Add("STP")
        Product.Items.Add("SW")
        Product.Items.Add("VIL")
        Product.Items.Add("ZDR")
    End Sub

    ''' <summary>
    ''' Same pattern as the GRL3 handler, with fifteen codes. BR, BV, CC, ET, KDP, SRV, SW, VIL and
    ''' ZDR also appear in that list, so they get the same units whichever option supplied them.
    ''' </summary>
    Private Sub GR2A_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles GR2A.CheckedChanged
        Product.Items.Clear()
        Product.Items.Add("BR")
        Product.Items.Add("BV")
        Product.Items.Add("CC")
        Product.Items.Add("ET")
        Product.Items.Add("HCAS")
        Product.Items.Add("KDP")
        Product.Items.Add("MEHS")
        Product.Items.Add("NROT")
        Product.Items.Add("PHI")
        Product.Items.Add("POSH")
        Product.Items.Add("SRV")
        Product.Items.Add("SW")
        Product.Items.Add("VIL")
        Product.Items.Add("VILD")
        Product.Items.Add("ZDR")
    End Sub

    ''' <summary>
    ''' Fills Product with lowercase codes, some of which share spelling with upper-case codes from
    ''' the other lists. Under the default binary string comparison the unit lookup treats each
    ''' spelling as its own string. br and BR both reach the dBZ branch because both are named
    ''' there, while stp and STP fall into different branches.
    ''' </summary>
    Private Sub GRE_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles GRE.CheckedChanged
        Product.Items.Clear()
        Product.Items.Add("2mt")
        Product.Items.Add("2md")
        Product.Items.Add("10mw")
        Product.Items.Add("300h")
        Product.Items.Add("300w")
        Product.Items.Add("500h")
        Product.Items.Add("500w")
        Product.Items.Add("700h")
        Product.Items.Add("700t")
        Product.Items.Add("700v")
        Product.Items.Add("700w")
        Product.Items.Add("850d")
        Product.Items.Add("850h")
        Product.Items.Add("850t")
        Product.Items.Add("850w")
        Product.Items.Add("br")
        Product.Items.Add("cats1")
        Product.Items.Add("ebwd")
        Product.Items.Add("ersh")
        Product.Items.Add("ip")
        Product.Items.Add("ir")
        Product.Items.Add("mehs")
        Product.Items.Add("mlcape")
        Product.Items.Add("mlcin")
        Product.Items.Add("mllcl")
        Product.Items.Add("mllfc")
        Product.Items.Add("mslp")
        Product.Items.Add("mucape")
        Product.Items.Add("mucin")
        Product.Items.Add("phail")
        Product.Items.Add("prob")
        Product.Items.Add("ptor")
        Product.Items.Add("ptype")
        Product.Items.Add("pwind")
        Product.Items.Add("pxhail")
        Product.Items.Add("pxtor")
        Product.Items.Add("pxwind")
        Product.Items.Add("ra")
        Product.Items.Add("rot")
        Product.Items.Add("sbcape")
        Product.Items.Add("sbcin")
        Product.Items.Add("scp")
        Product.Items.Add("sn")
        Product.Items.Add("snow3")
        Product.Items.Add("snow6")
        Product.Items.Add("snowd")
        Product.Items.Add("srh1")
        Product.Items.Add("stp")
        Product.Items.Add("svrh")
        Product.Items.Add("torh")
        Product.Items.Add("uphl")
        Product.Items.Add("vis")
        Product.Items.Add("wv")
        Product.Items.Add("zr")
    End Sub

    Private Sub Product_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Product.SelectedIndexChanged
        ' Unit is cleared before matching, so no units from the previous product survive. With
        ' nothing selected, SelectedItem is Nothing, which late-bound comparison treats as an
        ' empty string. No branch tests for that, so Unit stays empty.
        Unit.Items.Clear()
        ' SelectedItem is an Object, so each test is a late-bound comparison, and Or evaluates
        ' every test on the line. Branches are tried top to bottom and the first true one wins.
        ' For example, 850w fails all seven tests here, matches the next line, and gives Unit the
        ' four entries M/S, MPH, KTS and KM/H. Every code the three handlers add is named in some
        ' branch.
        If Product.SelectedItem = "BR" Or Product.SelectedItem = "br" Or Product.SelectedItem = "zr" Or Product.SelectedItem = "ir" Or Product.SelectedItem = "ip" Or Product.SelectedItem = "ra" Or Product.SelectedItem = "sn" Then
            Unit.Items.Add("dBZ")
        ElseIf Product.SelectedItem = "BV" Or Product.SelectedItem = "10mw" Or Product.SelectedItem = "300w" Or Product.SelectedItem = "500w" Or Product.SelectedItem = "700w" Or Product.SelectedItem = "850w" Or Product.SelectedItem = "ebwd" Then
            Unit.Items.Add("M/S")
            Unit.Items.Add("MPH")
            Unit.Items.Add("KTS")
            Unit.Items.Add("KM/H")
        ElseIf Product.SelectedItem = "CC" Then
            Unit.Items.Add("%")
        ElseIf Product.SelectedItem = "DOD" Or Product.SelectedItem = "DSD" Or Product.SelectedItem = "snow3" Or Product.SelectedItem = "snow6" Or Product.SelectedItem = "snowd" Then
            Unit.Items.Add("MM")
            Unit.Items.Add("IN")
            Unit.Items.Add("CM")
            Unit.Items.Add("FT")
        ElseIf Product.SelectedItem = "ET" Then
            Unit.Items.Add("KFT")
            Unit.Items.Add("MI")
            Unit.Items.Add("KM")
            Unit.Items.Add("NM")
        ElseIf Product.SelectedItem = "HCA" Then
            Unit.Items.Add("TYPE")
        ElseIf Product.SelectedItem = "KDP" Then
            Unit.Items.Add("°/KM")
            Unit.Items.Add("°/MI")
            Unit.Items.Add("°/NM")
        ElseIf Product.SelectedItem = "OHP" Then
            Unit.Items.Add("MM")
            Unit.Items.Add("IN")
            Unit.Items.Add("CM")
            Unit.Items.Add("FT")
        ElseIf Product.SelectedItem = "SRV" Then
            Unit.Items.Add("M/S")
            Unit.Items.Add("MPH")
            Unit.Items.Add("KTS")
            Unit.Items.Add("KM/H")
        ElseIf Product.SelectedItem = "STP" Then
            Unit.Items.Add("MM")
            Unit.Items.Add("IN")
            Unit.Items.Add("CM")
            Unit.Items.Add("FT")
        ElseIf Product.SelectedItem = "SW" Then
            Unit.Items.Add("M/S")
            Unit.Items.Add("MPH")
            Unit.Items.Add("KTS")
            Unit.Items.Add("KM/H")
        ElseIf Product.SelectedItem = "VIL" Then
            Unit.Items.Add("kg/m2")
        ElseIf Product.SelectedItem = "ZDR" Then
            Unit.Items.Add("DB")
        ElseIf Product.SelectedItem = "HCAS" Then
            Unit.Items.Add("TYPE")
        ElseIf Product.SelectedItem = "MEHS" Or Product.SelectedItem = "mehs" Then
            Unit.Items.Add("MM")
            Unit.Items.Add("IN")
            Unit.Items.Add("CM")
            Unit.Items.Add("FT")
        ElseIf Product.SelectedItem = "NROT" Then
            Unit.Items.Add("NROT")
        ElseIf Product.SelectedItem = "PHI" Then
            Unit.Items.Add("DEG")
        ElseIf Product.SelectedItem = "POSH" Then
            Unit.Items.Add("%")
        ElseIf Product.SelectedItem = "VILD" Then
            Unit.Items.Add("kg/m3")
        ElseIf Product.SelectedItem = "2mt" Or Product.SelectedItem = "2md" Or Product.SelectedItem = "700t" Or Product.SelectedItem = "850t" Or Product.SelectedItem = "850d" Then
            ' Adds one item whose text is empty, so Unit holds a single blank entry for these five
            ' codes. The Exit Sub branch below, by contrast, leaves Unit with no entries at all.
            Unit.Items.Add("")
        ElseIf Product.SelectedItem = "300h" Or Product.SelectedItem = "500h" Or Product.SelectedItem = "700h" Or Product.SelectedItem = "850h" Or Product.SelectedItem = "mllcl" Or Product.SelectedItem = "mllfc" Then
            Unit.Items.Add("m")
            Unit.Items.Add("ft")
        ElseIf Product.SelectedItem = "700v" Then
            Unit.Items.Add("ub/s")
        ElseIf Product.SelectedItem = "ersh" Or Product.SelectedItem = "srh1" Or Product.SelectedItem = "uphl" Then
            Unit.Items.Add("m2/s2")
        ElseIf Product.SelectedItem = "mlcape" Or Product.SelectedItem = "mucape" Or Product.SelectedItem = "sbcape" Or Product.SelectedItem = "mlcin" Or Product.SelectedItem = "mucin" Or Product.SelectedItem = "sbcin" Then
            Unit.Items.Add("J/kg")
        ElseIf Product.SelectedItem = "mslp" Then
            Unit.Items.Add("mb")
            Unit.Items.Add("in/Hg")
        ElseIf Product.SelectedItem = "prob" Then
            Unit.Items.Add("%")
        ElseIf Product.SelectedItem = "cats1" Or Product.SelectedItem = "phail" Or Product.SelectedItem = "ptor" Or Product.SelectedItem = "ptype" Or Product.SelectedItem = "pwind" Or Product.SelectedItem = "pxhail" Or Product.SelectedItem = "pxtor" Or Product.SelectedItem = "pxwind" Then
            ' Leaves Unit with zero items for these eight codes. Nothing follows End If, so
            ' returning here has the same effect as matching no branch.
            Exit Sub
        ElseIf Product.SelectedItem = "rot" Then
            Unit.Items.Add("1/ks")
        ElseIf Product.SelectedItem = "scp" Or Product.SelectedItem = "stp" Or Product.SelectedItem = "svrh" Or Product.SelectedItem = "torh" Then
            Unit.Items.Add("risk")
        ElseIf Product.SelectedItem = "vis" Or Product.SelectedItem = "wv" Then
            Unit.Items.Add("256")
        End If
    End Sub

    Private Sub Continue__Click(ByVal sender As Object, ByVal e As EventArgs) Handles Continue_.Click
        ' Shows Color_Table_Builder before hiding this form, so a form stays on screen between the
        ' two calls. Hide keeps this instance and its Product and Unit selections alive rather
        ' than closing it.
        Color_Table_Builder.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' End stops the whole process at once, taking Splash, Color_Table_Builder and any other open
    ''' form with it. Their FormClosing and FormClosed handlers do not run.
    ''' </summary>
    Private Sub Cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Cancel.Click
        End
    End Sub

    ''' <summary>
    ''' Hides the Splash form only once this form has loaded, so one of the two is showing
    ''' throughout.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Turned off during Load, before Splash is hidden, so this form does not keep itself above
        ' other windows once it appears.
        Me.TopMost = False
        Splash.Hide()
    End Sub
End Class
