' A cooking-measure converter form. On load it fills the two unit lists, giving a short list and a
' notice when Counter.ACTIVE2 reads "Sit Time:" and the full list otherwise. Convert_Click matches
' the chosen unit pair to a fixed factor and writes the result to Calc_Units and a label to notes.
' Figure_Click then scales that result by the ratio of required servings to servings, so Convert
' must run first. The Counter form's fields are read for activation and are copied into an emailed
' suggestion. Other buttons open a browser page, the system calculator or other forms.
Imports System.Net.Mail

''' <summary>
''' Text boxes and numbers are mixed throughout (Calc_Units.Text = Val(...) * 3), which compiles
''' only with Option Strict Off; each assignment converts the Double to text and each later read
''' converts it back.
''' </summary>
Public Class Mixer

    Private Sub Begin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The restricted lists are chosen only when Counter.ACTIVE2 holds exactly "Sit Time:". Any
        ' other text, including an empty one, gives the full lists and hides the Activate button.
        If Counter.ACTIVE2.Text = "Sit Time:" Then
            ' From these lists, Tablespoons to Teaspoons, Cups to Teaspoons and Cups to Quarts
            ' have branches in Convert_Click. Tablespoons to Quarts reaches its final Else and
            ' only sets notes.
            Activate.Visible = True
            measure1.Items.Add("TABLESPOONS")
            measure1.Items.Add("CUPS")
            measure2.Items.Add("TEASPOONS")
            measure2.Items.Add("QUARTS")
            ' MsgBox is modal, so Load pauses here and the form appears only after the user
            ' dismisses the notice.
            MsgBox("The unregistered version is missing grams, tablespoons, cups, ounces, pounds, and fluid measures. Please register and activate your copy to have full access. Go to our orders page @ http://www.brightkitchen.example/orders.html and pay and a license key and activation code will be emailed to your PayPal email address.", MsgBoxStyle.Information, "Please order the full version to have full access")
        Else
            Activate.Visible = False
            ' Both lists get the same 17 units, in different orders. The strings must match the
            ' upper-case literals tested in Convert_Click exactly, punctuation included ("FL.
            ' OUNCE"), or no branch will match.
            measure1.Items.Add("TABLESPOONS")
            measure1.Items.Add("TEASPOONS")
            measure1.Items.Add("CUPS")
            measure1.Items.Add("POUNDS")
            measure1.Items.Add("OUNCES")
            measure1.Items.Add("GRAMS")
            measure1.Items.Add("SMIDGEON")
            measure1.Items.Add("PINCH")
            measure1.Items.Add("DASH")
            measure1.Items.Add("PINTS")
            measure1.Items.Add("FIFTH")
            measure1.Items.Add("LITER")
            measure1.Items.Add("QUARTS")
            measure1.Items.Add("GALLONS")
            measure1.Items.Add("FL. OUNCE")
            measure1.Items.Add("MILLILITER")
            measure1.Items.Add("BARRELS")
            measure2.Items.Add("TABLESPOONS")
            measure2.Items.Add("TEASPOONS")
            measure2.Items.Add("CUPS")
            measure2.Items.Add("POUNDS")
            measure2.Items.Add("OUNCES")
            measure2.Items.Add("GRAMS")
            measure2.Items.Add("SMIDGEON")
            measure2.Items.Add("PINCH")
            measure2.Items.Add("DASH")
            measure2.Items.Add("QUARTS")
            measure2.Items.Add("GALLONS")
            measure2.Items.Add("FIFTH")
            measure2.Items.Add("FL. OUNCE")
            measure2.Items.Add("PINTS")
            measure2.Items.Add("LITER")
            measure2.Items.Add("MILLILITER")
            measure2.Items.Add("BARRELS")
        End If

        ' Builds the caption from a fixed title plus the four parts of the assembly version,
        ' joined as Major.Minor.Build.Revision.
        Me.Text = "Bright Kitchen Software ~ Chef Mix Master ~ v. " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "." & My.Application.Info.Version.Revision
    End Sub

    ''' <summary>
    ''' Converts the amount in Units from the unit in measure1 to the unit in measure2. The first
    ''' matching ElseIf wins, so order matters where a pair is tested twice.
    ''' </summary>
    Private Sub Convert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Convert.Click
        ' If any of the three boxes is empty, nothing changes: notes and Calc_Units keep their
        ' previous values, and Figure_Click will use the old result.
        If (measure1.Text <> "") And (measure2.Text <> "") And (Units.Text <> "") Then

            ' UCase makes the match ignore the case of typed text. Surrounding spaces are not
            ' trimmed, so " CUPS" matches nothing.
            If UCase(measure1.Text) = "TABLESPOONS" And UCase(measure2.Text) = "TEASPOONS" Then
                notes.Text = "Table to Tea"
                ' Val reads only the leading number and ignores what follows, so "2 tbsp" gives 2
                ' and 6 teaspoons, while "abc" gives 0. Val always expects a period as the decimal
                ' point.
                Calc_Units.Text = Val(Units.Text) * 3
            ElseIf UCase(measure1.Text) = "TEASPOONS" And UCase(measure2.Text) = "TABLESPOONS" Then
                notes.Text = "Tea to Table"
                Calc_Units.Text = Val(Units.Text) / 3
            ElseIf UCase(measure1.Text) = "TABLESPOONS" And UCase(measure2.Text) = "GRAMS" Then
                notes.Text = "Table to Grams"
                ' 2 tablespoons × 14.17 gives 28.34 grams. The reverse branch below divides by the
                ' same factor, so the two round-trip.
                Calc_Units.Text = Val(Units.Text) * 14.17
            ElseIf UCase(measure1.Text) = "GRAMS" And UCase(measure2.Text) = "TABLESPOONS" Then
                notes.Text = "Table to Grams"
                Calc_Units.Text = Val(Units.Text) / 14.17
            ElseIf UCase(measure1.Text) = "TABLESPOONS" And UCase(measure2.Text) = "OUNCES" Then
                notes.Text = "Table to OZ"
                ' 4 tablespoons / 2 gives 2 ounces.
                Calc_Units.Text = Val(Units.Text) / 2
            ElseIf UCase(measure1.Text) = "TABLESPOONS" And UCase(measure2.Text) = "CUPS" Then
                notes.Text = "Table to Cups"
                Calc_Units.Text = Val(Units.Text) / 16
            ElseIf UCase(measure1.Text) = "CUPS" And UCase(measure2.Text) = "TABLESPOONS" Then
                notes.Text = "Cups to Tables"
                Calc_Units.Text = Val(Units.Text) * 16
            ElseIf UCase(measure1.Text) = "TABLESPOONS" And UCase(measure2.Text) = "OUNCES" Then
                notes.Text = "Table to Ounce"
                Calc_Units.Text = Val(Units.Text) / 2
            ElseIf UCase(measure1.Text) = "TABLESPOONS" And UCase(measure2.Text) = "POUNDS" Then
                notes.Text = "Table to Lbs"
                ' The two-step branches park the intermediate value in Calc_Units.Text and read it
                ' back as a number. For example, 32 tablespoons becomes 16 here and then 1 pound
                ' on the next line.
                Calc_Units.Text = Val(Units.Text) / 2
                Calc_Units.Text = Calc_Units.Text / 16
            ElseIf UCase(measure1.Text) = "POUNDS" And UCase(measure2.Text) = "TABLESPOONS" Then
                notes.Text = "Lbs to Table"
                ' 3 pounds × 2 = 6, then × 16 = 96 tablespoons.
                Calc_Units.Text = Val(Units.Text) * 2
                Calc_Units.Text = Calc_Units.Text * 16
            ElseIf UCase(measure1.Text) = "OUNCES" And UCase(measure2.Text) = "TABLESPOONS" Then
                notes.Text = "Ounce to Table"
                Calc_Units.Text = Val(Units.Text) * 2
            ElseIf UCase(measure1.Text) = "TABLESPOONS" And UCase(measure2.Text) = "CUPS" Then
                notes.Text = "Table to Cups"
                Calc_Units.Text = Val(Units.Text) * 0.0625
            ElseIf UCase(measure1.Text) = "SMIDGEON" And UCase(measure2.Text) = "TABLESPOONS" Then
                notes.Text = "Smidge to Table"
                ' 96 smidgeons × 0.03125 = 3, then / 3 = 1 tablespoon.
                Calc_Units.Text = Val(Units.Text) * 0.03125
                Calc_Units.Text = Calc_Units.Text / 3
            ElseIf UCase(measure1.Text) = "TABLESPOONS" And UCase(measure2.Text) = "SMIDGEON" Then
                notes.Text = "Table to Smidge"
                ' 1 tablespoon / 0.03125 = 32, then × 3 = 96 smidgeons, the inverse of the branch
                ' above.
                Calc_Units.Text = Val(Units.Text) / 0.03125
                Calc_Units.Text = Calc_Units.Text * 3
            ElseIf UCase(measure1.Text) = "TEASPOONS" And UCase(measure2.Text) = "POUNDS" Then
                notes.Text = "Tea to Lbs"
                ' 96 teaspoons / 3 = 32, / 2 = 16, / 16 = 1 pound. The Lbs-to-Tea branch
                ' multiplies by the same three factors in reverse.
                Calc_Units.Text = Val(Units.Text) / 3
                Calc_Units.Text = Calc_Units.Text / 2
                Calc_Units.Text = Calc_Units.Text / 16
            ElseIf UCase(measure1.Text) = "POUNDS" And UCase(measure2.Text) = "TEASPOONS" Then
                notes.Text = "Lbs to Tea"
                Calc_Units.Text = Val(Units.Text) * 16
                Calc_Units.Text = Calc_Units.Text * 2
                Calc_Units.Text = Calc_Units.Text * 3
            ElseIf UCase(measure1.Text) = "TEASPOONS" And UCase(measure2.Text) = "GRAMS" Then
                notes.Text = "Tea to Gram"
                ' Goes through tablespoons: 3 teaspoons / 3 = 1, then × 14.17 = 14.17 grams.
                Calc_Units.Text = Val(Units.Text) / 3
                Calc_Units.Text = Calc_Units.Text * 14.17
            ElseIf UCase(measure1.Text) = "GRAMS" And UCase(measure2.Text) = "TEASPOONS" Then
                notes.Text = "Gram to Tea"
                Calc_Units.Text = Val(Units.Text) / 14.17
                Calc_Units.Text = Calc_Units.Text * 3
            ElseIf UCase(measure1.Text) = "CUPS" And UCase(measure2.Text) = "GRAMS" Then
                notes.Text = "Cups to Gram"
                ' Goes through ounces: 1 cup × 8 = 8, then × 28.349 = 226.792 grams.
                Calc_Units.Text = Val(Units.Text) * 8
                Calc_Units.Text = Calc_Units.Text * 28.349
            ElseIf UCase(measure1.Text) = "CUPS" And UCase(measure2.Text) = "GALLONS" Then
                notes.Text = "Cups to Gallons"
                ' 16 cups × 0.0625 gives 1 gallon. Gallons to Cups divides by the same 0.0625.
                Calc_Units.Text = Val(Units.Text) * 0.0625
            ElseIf UCase(measure1.Text) = "CUPS" And UCase(measure2.Text) = "TEASPOONS" Then
                notes.Text = "Cups to Tea"
                ' 1 cup gives 48 teaspoons, which is 16 tablespoons × 3.
                Calc_Units.Text = Val(Units.Text) * 48
            ElseIf UCase(measure1.Text) = "TEASPOONS" And UCase(measure2.Text) = "CUPS" Then
                notes.Text = "Tea to Cups"
                Calc_Units.Text = Val(Units.Text) / 48
            ElseIf UCase(measure1.Text) = "TEASPOONS" And UCase(measure2.Text) = "OUNCES" Then
                notes.Text = "Tea to Ounces"
                Calc_Units.Text = Val(Units.Text) / 6
            ElseIf UCase(measure1.Text) = "TEASPOONS" And UCase(measure2.Text) = "CUPS" Then
                notes.Text = "Tea to Cups"
                Calc_Units.Text = Val(Units.Text) / 3
                Calc_Units.Text = CDbl(Calc_Units.Text) / 16
            ElseIf UCase(measure1.Text) = "OUNCES" And UCase(measure2.Text) = "TEASPOONS" Then
                notes.Text = "Ounces to Tea"
                Calc_Units.Text = Val(Units.Text) * 6
            ElseIf UCase(measure1.Text) = "TEASPOONS" And UCase(measure2.Text) = "PINCH" Then
                notes.Text = "Tea to Pinch"
                ' Dividing by 0.0625 makes 1 teaspoon 16 pinches. Pinch to Tea multiplies by
                ' 0.0625 to undo it.
                Calc_Units.Text = Val(Units.Text) / 0.0625
            ElseIf UCase(measure1.Text) = "PINCH" And UCase(measure2.Text) = "TEASPOONS" Then
                notes.Text = "Pinch to Tea"
                Calc_Units.Text = Val(Units.Text) * 0.0625
            ElseIf UCase(measure1.Text) = "TEASPOONS" And UCase(measure2.Text) = "DASH" Then
                notes.Text = "Tea to Dash"
                ' 1 teaspoon / 0.125 gives 8 dashes.
                Calc_Units.Text = Val(Units.Text) / 0.125
            ElseIf UCase(measure1.Text) = "DASH" And UCase(measure2.Text) = "TEASPOONS" Then
                notes.Text = "Dash to Tea"
                Calc_Units.Text = Val(Units.Text) * 0.125
            ElseIf UCase(measure1.Text) = "TEASPOONS" And UCase(measure2.Text) = "SMIDGEON" Then
                notes.Text = "Tea to Smidge"
                ' 1 teaspoon / 0.03125 gives 32 smidgeons.
                Calc_Units.Text = Val(Units.Text) / 0.03125
            ElseIf UCase(measure1.Text) = "SMIDGEON" And UCase(measure2.Text) = "TEASPOONS" Then
                notes.Text = "Smidge to Tea"
                Calc_Units.Text = Val(Units.Text) * 0.03125
            ElseIf UCase(measure1.Text) = "GALLONS" And UCase(measure2.Text) = "CUPS" Then
                notes.Text = "Gallons to Cups"
                Calc_Units.Text = Val(Units.Text) / 0.0625
            ElseIf UCase(measure1.Text) = "DASH" And UCase(measure2.Text) = "CUPS" Then
                notes.Text = "Dash to Cups"
                ' Chains dash → teaspoon → tablespoon → cup: 48 dashes × 0.125 = 6, / 3 = 2, / 16
                ' = 0.125 cup.
                Calc_Units.Text = Val(Units.Text) * 0.125
                ' DoEvents lets pending window messages run between steps, so the intermediate
                ' value can repaint. Any input already queued is also handled before the next line
                ' reads Calc_Units back.
                My.Application.DoEvents()
                Calc_Units.Text = CDbl(Calc_Units.Text) / 3
                My.Application.DoEvents()
                Calc_Units.Text = CDbl(Calc_Units.Text) / 16
                My.Application.DoEvents()
            ElseIf UCase(measure1.Text) = "DASH" And UCase(measure2.Text) = "TABLESPOONS" Then
                notes.Text = "Dash to Cups"
                ' 24 dashes × 0.125 = 3 teaspoons, then / 3 = 1 tablespoon.
                Calc_Units.Text = Val(Units.Text) * 0.125
                My.Application.DoEvents()
                Calc_Units.Text = CDbl(Calc_Units.Text) / 3
                My.Application.DoEvents()
            ElseIf UCase(measure1.Text) = "SMIDGEON" And UCase(measure2.Text) = "TABLESPOONS" Then
                notes.Text = "Smidgeon to Cups"
                Calc_Units.Text = Val(Units.Text) * 0.03125
                My.Application.DoEvents()
                Calc_Units.Text = CDbl(Calc_Units.Text) / 3
                My.Application.DoEvents()
            ElseIf UCase(measure1.Text) = "SMIDGEON" And UCase(measure2.Text) = "CUPS" Then
                notes.Text = "Smidgeon to Cups"
                ' 1536 smidgeons × 0.03125 = 48 teaspoons, / 3 = 16 tablespoons, / 16 = 1 cup.
                Calc_Units.Text = Val(Units.Text) * 0.03125
                My.Application.DoEvents()
                Calc_Units.Text = CDbl(Calc_Units.Text) / 3
                My.Application.DoEvents()
                Calc_Units.Text = CDbl(Calc_Units.Text) / 16
                My.Application.DoEvents()
            ElseIf UCase(measure1.Text) = "GRAMS" And UCase(measure2.Text) = "CUPS" Then
                notes.Text = "Cups to Gram"
                ' 226.72 grams / 28.34 = 8 ounces, then / 8 = 1 cup. This uses 28.34, while the
                ' Cups-to-Grams branch uses 28.349.
                Calc_Units.Text = Val(Units.Text) / 28.34
                Calc_Units.Text = Calc_Units.Text / 8
            ElseIf UCase(measure1.Text) = "CUPS" And UCase(measure2.Text) = "QUARTS" Then
                notes.Text = "Cups to Quarts"
                ' 8 cups / 4 gives 2 quarts.
                Calc_Units.Text = Val(Units.Text) / 4
            ElseIf UCase(measure1.Text) = "CUPS" And UCase(measure2.Text) = "POUNDS" Then
                notes.Text = "Cups to Pounds"
                Calc_Units.Text = Val(Units.Text) / 2
            ElseIf UCase(measure1.Text) = "POUNDS" And UCase(measure2.Text) = "CUPS" Then
                notes.Text = "Pounds To Cups"
                Calc_Units.Text = Val(Units.Text) * 2
            ElseIf UCase(measure1.Text) = "QUARTS" And UCase(measure2.Text) = "CUPS" Then
                notes.Text = "Quarts to Cups"
                Calc_Units.Text = Val(Units.Text) * 4
            ElseIf UCase(measure1.Text) = "CUPS" And UCase(measure2.Text) = "OUNCES" Then
                notes.Text = "Cups to Ounces"
                Calc_Units.Text = Val(Units.Text) * 8
            ElseIf UCase(measure1.Text) = "OUNCES" And UCase(measure2.Text) = "CUPS" Then
                notes.Text = "Ounces to Cups"
                Calc_Units.Text = Val(Units.Text) / 8
            ElseIf UCase(measure1.Text) = "FL. OUNCE" And UCase(measure2.Text) = "QUARTS" Then
                notes.Text = "FL. Oz. to Quarts"
                Calc_Units.Text = Val(Units.Text) * 0.03125
            ElseIf UCase(measure1.Text) = "QUARTS" And UCase(measure2.Text) = "FL. OUNCE" Then
                notes.Text = "Quarts to Fl. Oz."
                Calc_Units.Text = Val(Units.Text) / 0.03125
            ElseIf UCase(measure1.Text) = "PINTS" And UCase(measure2.Text) = "QUARTS" Then
                notes.Text = "Pints to Quarts"
                Calc_Units.Text = Val(Units.Text) * 0.5
            ElseIf UCase(measure1.Text) = "QUARTS" And UCase(measure2.Text) = "PINTS" Then
                notes.Text = "Quarts to Pints"
                Calc_Units.Text = Val(Units.Text) / 0.5
            ElseIf UCase(measure1.Text) = "BARRELS" And UCase(measure2.Text) = "GALLONS" Then
                notes.Text = "Barrel to Gallon"
                ' 2 barrels × 31.5 gives 63 gallons.
                Calc_Units.Text = Val(Units.Text) * 31.5
            ElseIf UCase(measure1.Text) = "GALLONS" And UCase(measure2.Text) = "BARRELS" Then
                notes.Text = "Barrel to Gallon"
                Calc_Units.Text = Val(Units.Text) / 31.5
            ElseIf UCase(measure1.Text) = "QUARTS" And UCase(measure2.Text) = "GALLONS" Then
                notes.Text = "Quarts to Gallons"
                Calc_Units.Text = Val(Units.Text) / 4
            ElseIf UCase(measure1.Text) = "OUNCES" And UCase(measure2.Text) = "POUNDS" Then
                notes.Text = "Ounces to Pounds"
                Calc_Units.Text = Val(Units.Text) / 16
            ElseIf UCase(measure1.Text) = "POUNDS" And UCase(measure2.Text) = "OUNCES" Then
                notes.Text = "Pounds to Ounces"
                Calc_Units.Text = Val(Units.Text) * 16
            ElseIf UCase(measure1.Text) = "OUNCES" And UCase(measure2.Text) = "GRAMS" Then
                notes.Text = "Ounces to Grams"
                Calc_Units.Text = Val(Units.Text) * 28.349
            ElseIf UCase(measure1.Text) = "GRAMS" And UCase(measure2.Text) = "OUNCES" Then
                notes.Text = "Grams to Ounces"
                Calc_Units.Text = Val(Units.Text) / 28.349
            ElseIf UCase(measure1.Text) = "POUNDS" And UCase(measure2.Text) = "GRAMS" Then
                notes.Text = "Pounds to Grams"
                Calc_Units.Text = Val(Units.Text) * 16
                ' 1 pound × 16 = 16 ounces, then × 28.349 = 453.584 grams. CDbl and the implicit
                ' conversion used elsewhere both parse the text from Calc_Units.
                Calc_Units.Text = CDbl(Calc_Units.Text) * 28.349
            ElseIf UCase(measure1.Text) = "GRAMS" And UCase(measure2.Text) = "POUNDS" Then
                notes.Text = "Grams to Pounds"
                Calc_Units.Text = Val(Units.Text) / 28.349
                Calc_Units.Text = CDbl(Calc_Units.Text) / 16
            ElseIf UCase(measure1.Text) = "FIFTH" And UCase(measure2.Text) = "GALLONS" Then
                notes.Text = "Fifths to Pints"
                ' 5 fifths / 5 gives 1 gallon. Gallons to Fifths multiplies by 5.
                Calc_Units.Text = Val(Units.Text) / 5
            ElseIf UCase(measure1.Text) = "GALLONS" And UCase(measure2.Text) = "FIFTH" Then
                notes.Text = "Gallons to Fifths"
                Calc_Units.Text = Val(Units.Text) * 5
            ElseIf UCase(measure1.Text) = "GALLONS" And UCase(measure2.Text) = "LITER" Then
                notes.Text = "Gallons to Liters"
                ' 2 gallons × 3.785411 gives 7.570822 liters.
                Calc_Units.Text = Val(Units.Text) * 3.785411
            ElseIf UCase(measure1.Text) = "LITER" And UCase(measure2.Text) = "GALLONS" Then
                notes.Text = "Liters to Gallons"
                Calc_Units.Text = Val(Units.Text) / 3.785411
            ElseIf UCase(measure1.Text) = "OUNCES" And UCase(measure2.Text) = "GALLONS" Then
                notes.Text = "Ounces to Gallons"
                Calc_Units.Text = Val(Units.Text) / 128
            ElseIf UCase(measure1.Text) = "GALLONS" And UCase(measure2.Text) = "OUNCES" Then
                notes.Text = "Gallons to Ounces"
                Calc_Units.Text = Val(Units.Text) * 128
            ElseIf UCase(measure1.Text) = "GALLONS" And UCase(measure2.Text) = "POUNDS" Then
                notes.Text = "Gallons to Lbs"
                ' Uses a fixed weight per gallon: 2 gallons × 8.33 gives 16.66 pounds, whatever
                ' the ingredient.
                Calc_Units.Text = Val(Units.Text) * 8.33
            ElseIf UCase(measure1.Text) = "POUNDS" And UCase(measure2.Text) = "GALLONS" Then
                notes.Text = "Lbs to Gallons"
                Calc_Units.Text = Val(Units.Text) / 8.33
            ElseIf UCase(measure1.Text) = "GALLONS" And UCase(measure2.Text) = "PINTS" Then
                notes.Text = "Gallons to Pints"
                Calc_Units.Text = Val(Units.Text) * 8
            ElseIf UCase(measure1.Text) = "PINTS" And UCase(measure2.Text) = "GALLONS" Then
                notes.Text = "Pints to Gallons"
                Calc_Units.Text = Val(Units.Text) * 128
                Calc_Units.Text = Val(Units.Text) / 8
            ElseIf UCase(measure1.Text) = "PINTS" And UCase(measure2.Text) = "FIFTH" Then
                notes.Text = "Pints to Fifths"
                ' 8 pints × 16 = 128 ounces, / 128 = 1 gallon, × 5 = 5 fifths.
                Calc_Units.Text = Val(Units.Text) * 16
                Calc_Units.Text = CDbl(Calc_Units.Text) / 128
                Calc_Units.Text = Calc_Units.Text * 5
            ElseIf UCase(measure1.Text) = "FIFTH" And UCase(measure2.Text) = "PINTS" Then
                notes.Text = "Fifths to Pints"
                ' 5 fifths / 5 = 1 gallon, × 128 = 128 ounces, / 16 = 8 pints.
                Calc_Units.Text = Val(Units.Text) / 5
                Calc_Units.Text = CDbl(Calc_Units.Text) * 128
                Calc_Units.Text = Calc_Units.Text / 16
            ElseIf UCase(measure1.Text) = "FIFTH" And UCase(measure2.Text) = "MILLILITER" Then
                notes.Text = "Fifths to mL"
                ' 2 fifths × 757.0823568 gives 1514.1647136 milliliters.
                Calc_Units.Text = Val(Units.Text) * 757.0823568
            ElseIf UCase(measure1.Text) = "MILLILITER" And UCase(measure2.Text) = "FIFTH" Then
                notes.Text = "mL to Fifths"
                Calc_Units.Text = Val(Units.Text) / 757.0823568
            ElseIf UCase(measure1.Text) = "OUNCES" And UCase(measure2.Text) = "FIFTH" Then
                notes.Text = "Ounces to Fifth (750ml)"
                ' 25.6 ounces / 128 = 0.2, then × 5 = 1 fifth.
                Calc_Units.Text = Val(Units.Text) / 128
                Calc_Units.Text = CDbl(Calc_Units.Text) * 5
            ElseIf UCase(measure1.Text) = "FIFTH" And UCase(measure2.Text) = "OUNCES" Then
                notes.Text = "Fifth to Ounces"
                Calc_Units.Text = Val(Units.Text) * 128
                Calc_Units.Text = CDbl(Calc_Units.Text) / 5
            ElseIf UCase(measure1.Text) = "PINTS" And UCase(measure2.Text) = "OUNCES" Then
                notes.Text = "Pints to Ounces"
                Calc_Units.Text = Val(Units.Text) * 16
            ElseIf UCase(measure1.Text) = "OUNCES" And UCase(measure2.Text) = "PINTS" Then
                notes.Text = "Pints to Ounces"
                Calc_Units.Text = Val(Units.Text) / 16
            ElseIf UCase(measure1.Text) = "FL. OUNCE" And UCase(measure2.Text) = "OUNCES" Then
                notes.Text = "Pints to Ounces"
                ' Dividing by 1 passes the number through unchanged, so 12 fluid ounces gives 12
                ' ounces.
                Calc_Units.Text = Val(Units.Text) / 1
            ElseIf UCase(measure1.Text) = "FL. OUNCE" And UCase(measure2.Text) = "PINTS" Then
                notes.Text = "FL. Ounces to Pints"
                Calc_Units.Text = Val(Units.Text) / 16
            ElseIf UCase(measure1.Text) = "PINTS" And UCase(measure2.Text) = "FL. OUNCE" Then
                notes.Text = "Pints To FL. Ounces"
                Calc_Units.Text = Val(Units.Text) * 16
            ElseIf UCase(measure1.Text) = "FL. OUNCE" And UCase(measure2.Text) = "GALLONS" Then
                notes.Text = "FL. Ounces to Gallon"
                Calc_Units.Text = Val(Units.Text) / 128
            ElseIf UCase(measure1.Text) = "FIFTH" And UCase(measure2.Text) = "FL. OUNCE" Then
                notes.Text = "Fifths to FL. Ounces"
                ' 1 fifth / 5 = 0.2 gallon, × 128 = 25.6 fluid ounces.
                Calc_Units.Text = Val(Units.Text) / 5
                Calc_Units.Text = Calc_Units.Text * 128
            ElseIf UCase(measure1.Text) = "FL. OUNCE" And UCase(measure2.Text) = "FIFTH" Then
                notes.Text = "FL. Ounces to Fifths"
                Calc_Units.Text = Val(Units.Text) / 128
                Calc_Units.Text = Calc_Units.Text * 5
            ElseIf UCase(measure1.Text) = "FL. OUNCE" And UCase(measure2.Text) = "LITER" Then
                notes.Text = "FL. Ounces to Liter"
                Calc_Units.Text = Val(Units.Text) / 33.814
            ElseIf UCase(measure1.Text) = "LITER" And UCase(measure2.Text) = "FL. OUNCE" Then
                notes.Text = "Liter to FL. Ounce"
                Calc_Units.Text = Val(Units.Text) * 33.814
            ElseIf UCase(measure1.Text) = "LITER" And UCase(measure2.Text) = "FIFTH" Then
                notes.Text = "Liter to Fifth"
                ' Goes through fluid ounces: 1 liter × 33.814 = 33.814, / 25.6 ≈ 1.3209 fifths.
                Calc_Units.Text = Val(Units.Text) * 33.814
                Calc_Units.Text = Calc_Units.Text / 25.6
            ElseIf UCase(measure1.Text) = "FIFTH" And UCase(measure2.Text) = "LITER" Then
                notes.Text = "Fifth to Liter"
                ' 1 fifth × 25.6 = 25.6 fluid ounces, / 33.814 ≈ 0.7571 liter.
                Calc_Units.Text = Val(Units.Text) * 25.6
                Calc_Units.Text = Calc_Units.Text / 33.814
            ElseIf UCase(measure1.Text) = "LITER" And UCase(measure2.Text) = "GALLONS" Then
                notes.Text = "Liter to Gallon"
                Calc_Units.Text = Val(Units.Text) / 3.7854
            ElseIf UCase(measure1.Text) = "LITER" And UCase(measure2.Text) = "QUARTS" Then
                notes.Text = "Liter to Quarts"
                ' 1 liter / 0.946352 ≈ 1.0567 quarts.
                Calc_Units.Text = Val(Units.Text) / 0.946352
            ElseIf UCase(measure1.Text) = "QUARTS" And UCase(measure2.Text) = "LITER" Then
                notes.Text = "Quarts to Liter"
                Calc_Units.Text = Val(Units.Text) * 0.946352
            ElseIf UCase(measure1.Text) = "PINTS" And UCase(measure2.Text) = "LITER" Then
                notes.Text = "Pints to Liter"
                Calc_Units.Text = Val(Units.Text) * 0.473176
            ElseIf UCase(measure1.Text) = "LITER" And UCase(measure2.Text) = "PINTS" Then
                notes.Text = "Liter to Pints"
                Calc_Units.Text = Val(Units.Text) / 0.473176
            ElseIf UCase(measure1.Text) = "PINTS" And UCase(measure2.Text) = "MILLILITER" Then
                notes.Text = "Pints to Milliliter"
                ' 2 pints × 473.1764 gives 946.3528 milliliters.
                Calc_Units.Text = Val(Units.Text) * 473.1764
            ElseIf UCase(measure1.Text) = "MILLILITER" And UCase(measure2.Text) = "PINTS" Then
                notes.Text = "Milliliter To Pints"
                Calc_Units.Text = Val(Units.Text) / 473.1764
            ElseIf UCase(measure1.Text) = "MILLILITER" And UCase(measure2.Text) = "GALLONS" Then
                notes.Text = "Milliliter To Gallons"
                Calc_Units.Text = Val(Units.Text) / 3785.4117
            ElseIf UCase(measure1.Text) = "GALLONS" And UCase(measure2.Text) = "MILLILITER" Then
                notes.Text = "Milliliter To Gallons"
                Calc_Units.Text = Val(Units.Text) * 3785.4117
            ElseIf UCase(measure1.Text) = "QUARTS" And UCase(measure2.Text) = "MILLILITER" Then
                notes.Text = "Quarts to Milliliter"
                ' 2 quarts × 946.342 gives 1892.684 milliliters.
                Calc_Units.Text = Val(Units.Text) * 946.342
            ElseIf UCase(measure1.Text) = "MILLILITER" And UCase(measure2.Text) = "QUARTS" Then
                notes.Text = "Milliliter To Quarts"
                Calc_Units.Text = Val(Units.Text) / 946.342
            Else
                ' An unmatched pair changes only notes. Calc_Units keeps whatever it held before,
                ' and Figure_Click will still scale that older value.
                notes.Text = "Not programmed or no change. Make a complaint."
            End If

        End If
    End Sub

    Private Sub Figure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Figure.Click
        ' Runs only when Calc_Units does not hold the literal text "nothing", RequiredServs is not
        ' empty, and servings parses to a non-zero number. The last test keeps the division below
        ' from dividing by zero.
        If Calc_Units.Text <> "nothing" And RequiredServs.Text <> "" And Val(servings.Text) <> 0 Then
            Dim ratio As Object
            ' For example, 10 required servings over 4 servings gives a ratio of 2.5.
            ratio = Val(RequiredServs.Text) / Val(servings.Text)
            ' With Calc_Units at 6 and a ratio of 2.5, Req_amnt shows 15. Val reads only the
            ' leading number in Calc_Units.
            Req_amnt.Text = Val(Calc_Units.Text) * ratio
        End If
    End Sub

    Private Sub ShowMore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowMore.Click
        ' Process.Start with a URL hands it to the shell, which opens it in the default browser.
        System.Diagnostics.Process.Start("http://www.onlineconversion.com/")
    End Sub

    Private Sub Goweb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Goweb.Click
        System.Diagnostics.Process.Start("http://www.onlineconversion.com/cooking_volume.htm")
    End Sub

    Private Sub Convert_Full_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Convert_Full.Click
        ' Show is modeless, so this form stays usable while Converter is open.
        Converter.Show()
    End Sub

    Private Sub Show_Calc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Show_Calc.Click
        ' The shell resolves calc.exe through the system path and starts it as a separate process.
        ' This form does not wait for it.
        System.Diagnostics.Process.Start("calc.exe")
    End Sub

    Private Sub Activate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Activate.Click
        ' The two fields are copied before Show, so Activator opens already filled with the
        ' company name and code held in Counter.
        Activator.companyname.Text = Counter.reg_comp.Text
        Activator.activecode.Text = Counter.Active_code.Text
        Activator.Show()
    End Sub

    Private Sub COMPLAIN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COMPLAIN.Click

        ' Any runtime error from here on, including a failed send, jumps to oops, and the user
        ' sees a message box instead of an unhandled exception.
        On Error GoTo oops
        Dim BR As String = vbCrLf
        Dim ADDITIONAL As String = ""
        Dim name1 As Object
        ' If the user cancels, InputBox returns an empty string. The suggestion is still built and
        ' sent with that field blank.
        name1 = InputBox("REPORTING NAME:", "USER NAME")

        Dim INPSTUFF As Object

        INPSTUFF = InputBox("What is your suggestion?", "Suggestion Form")

        Dim ANSWER As Object

label1:
        ' MsgBox returns Yes while the user wants to add more. Each extra note is appended on
        ' a new line, and the loop ends only on No.
        ANSWER = MsgBox("Anything else you'd like to say?", MsgBoxStyle.YesNo)

        If ANSWER = vbYes Then
            ' Each extra note begins with a line break, so ADDITIONAL starts on a new line even
            ' for the first one.
            ADDITIONAL = ADDITIONAL & BR & InputBox("Additional suggestion: ", " More suggestions....")
            GoTo label1
        Else

        End If

        Dim PACKED As String
        ' Builds the suggestion block. The date uses the current culture's format and is followed
        ' directly by the dashes, with no line break between them.
        PACKED = "SUGGESTION: " & INPSTUFF & BR & "USERNAME: " & name1 & BR & " ADDITIONAL NOTES: " & ADDITIONAL & BR & "DATE: " & System.DateTime.Now & "-----------------------------------" & BR
        Dim MyMail As New MailMessage
        Dim MESSETTEXT As String = ""
        Dim reggedinguser As Object
        Dim displayed_activecode As Object
        Dim ACTIVEMODE As Object
        Dim OSPLATFORM As Object

        MyMail.Subject = "Application SUGGESTION"

        MyMail.To.Add("mailbox@brightkitchen.example")
        MyMail.From = New MailAddress("emailer@brightkitchen.example")

        reggedinguser = Counter.reg_comp.Text
        displayed_activecode = Counter.Active_code.Text
        ACTIVEMODE = Counter.ACTIVE2.Text

        MESSETTEXT = MESSETTEXT & BR & "SUGGESTION, SUGGESTION, SUGGESTION, SUGGESTION, SUGGESTION, SUGGESTION"
        MESSETTEXT = MESSETTEXT & "--------------------------------------------------------------------------------"

        OSPLATFORM = "Platform: " & My.Computer.Info.OSPlatform & BR & " Version : " & My.Computer.Info.OSVersion & BR & " Full Name : " & My.Computer.Info.OSFullName
        Dim MEMORY As Object = " Total Physical / Virtual Memory (Available): " & My.Computer.Info.TotalPhysicalMemory & "(" & My.Computer.Info.AvailablePhysicalMemory & ") / " & My.Computer.Info.TotalVirtualMemory & "(" & My.Computer.Info.AvailableVirtualMemory & ")"
        Dim BASIC As Object = "PC User Name: " & My.User.Name & "   Computer Name : " & My.Computer.Name & BR & "  Date & time : " & Now & BR

        ' Adds the product name, the four-part version, and the company name and code from
        ' Counter. These sit ahead of the suggestion block in the body.
        MESSETTEXT = MESSETTEXT & BR & "Application Title : " & My.Application.Info.ProductName & " v " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "." & My.Application.Info.Version.Revision & BR & BR & " Company Name: " & reggedinguser & BR & "License Key: " & displayed_activecode & BR

        ' PACKED goes last, so the user's text follows the header and the application details.
        MESSETTEXT = MESSETTEXT & BR & "SUGGESTION IS :" & PACKED

        MyMail.Body = MESSETTEXT

        ' The host name is fixed here; only the port and credentials are set below.
        Dim SmtpMail As New SmtpClient("smtp.brightkitchen.example")

        SmtpMail.EnableSsl = True
        ' The user name is a fixed address, and the password is read from the application's
        ' appSettings configuration.
        SmtpMail.Credentials = New System.Net.NetworkCredential("emailer@brightkitchen.example", System.Configuration.ConfigurationManager.AppSettings("BrightkitchenPassword"))
        ' The string is converted implicitly to the Integer that Port expects.
        SmtpMail.Port = "5125"
        ' Send is synchronous, so the form is unresponsive until the server answers or the call
        ' times out. Any exception goes to oops, and the thank-you box is not shown.
        SmtpMail.Send(MyMail)
        MsgBox("You have submitted your suggestion. Thank you." & BR & BR & "You should receive a response within 48 hours, as we have to weigh all suggestions, and what not...", MsgBoxStyle.Information, "Chef's Dream Suggestion Emailed")
        ' Exit Sub keeps the success path from falling through into the error handler below.
        Exit Sub
oops:
        ' Err.Number and Err.Description hold the details of the error that caused the jump, and
        ' the user sees both.
        MsgBox("An error occurred while making your suggestion. The error code is : " & Err.Number & "; This means : " & Err.Description & ". Check your internet connection and try again.", MsgBoxStyle.Information, "Error Occurred")

    End Sub

    Private Sub cost_basis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Performs no calculation; it only shows a notice that the feature belongs to the pro
        ' version.
        MsgBox("This function available in the pro version.", MsgBoxStyle.Information, "This feature is available in the pro version.")
    End Sub
End Class
