''' <summary>
''' About dialog that fills its labels once, when the form loads: the version from the running
''' assembly, a fixed title, registration and license text read from Counter's controls, and a
''' revision history in NOTES. Double-clicking PictureBox1 opens the product website. No state is
''' kept between loads, so every opening rebuilds all the text from scratch.
''' </summary>
Public Class About

    Private Sub About_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        VER.Text = "VERSION: " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "." & My.Application.Info.Version.Revision
        TIT.Text = "TITLE: Chef's Dream"

        ' The value is copied from Counter's reg_comp text at load time, so later changes there
        ' show up only when About is opened again.
        COMP.Text = "Registered To : " & Counter.reg_comp.Text

        ' A multiline TextBox breaks lines only on CR+LF, which vbNewLine supplies.
        NOTES.Text = "REVISION NFO: " & vbnewline & "------------------------------" & vbnewline & "VER: 2.2.1.X = VERY ROUGH LAYOUT VERSION" & vbnewline & "VER: 2.3.0.0 = CLOSER COLORS BETTER, FRIENDLIER, CLEANER" & vbnewline & "VER 2.3.2 = CLOSING IN ON FINISHED COMMERCIAL PRODUCT. MORE CONVERSION ARE DONE AND ADDED ACTIVATION FOR LICENSES IS UNDER WAY. THIS VERSION ALSO HAS A COMPLAINT MAKER" & vbnewline & "VER. 2.3.4.0 : ALMOST ALL NECCESSARY CONVERSIONS COMPLETED. ACTIVATION KIT IN PLACE. FULL RECIPE CONVERSION STILL NEEDED. SECOND ACTIVATION ROUTINE STILL NEEDED."

        ' Each entry is appended after a vbNewLine, keeping the history in order with the newest
        ' release last. A new release entry belongs after the final append below.
        NOTES.Text = NOTES.Text & vbnewline & "VER: 2.4.0.0 Full recipe conversion completed. Activation routine completed. March 4th, 2012."
        NOTES.Text = NOTES.Text & vbnewline & "VER: 2.4.1.0 minor revisions"
        NOTES.Text = NOTES.Text & vbnewline & "VER: 2.4.2.2 is first beta edition product. Build date : April 14th, 2012"
        NOTES.Text = NOTES.Text & vbnewline & "VER: 2.4.3.0 Minor tweaks fixed from beta testing feedback.  Build May 2th, 2012"
        NOTES.Text = NOTES.Text & vbnewline & "VER: 2.4.3.2 Cleaned Process from download to install"
        NOTES.Text = NOTES.Text & vbnewline & "VER: 2.4.3.3 - Miscellaneous errors fixed"
        NOTES.Text = NOTES.Text & vbnewline & "VER: 2.4.3.4 - Submitted to downloads.com for review and posting Build May 10th, 2012. Running on download.com as of 5/15/2012"
        NOTES.Text = NOTES.Text & vbnewline & "VER: 2.4.4.0 - Added breakfast and ''other'' category to the recipe vieweing area. Fixed size problems with listboxes. Even cleaner and sharper now."
        NOTES.Text = NOTES.Text & vbnewline & "VER: 2.4.5.0 - Cleaner lines, System_File error Fixed(after setup). Splash picture added..."
        NOTES.Text = NOTES.Text & vbnewline & "VER: 2.5.1.1 - Made main ingredient additions"
        NOTES.Text = NOTES.Text & vbnewline & "VER: 2.6.0.0 - Fixed ''directions enter issue, updating company information, other smalls..."
        NOTES.Text = NOTES.Text & vbnewline & "VER: 2.6.1.0 - Fixed ingredients save issue with listbox and added ingredient edit function, changed the passwords around for email"
        NOTES.Text = NOTES.Text & vbnewline & "VER: 2.6.3.0 - Adding shopping list creator and fixed the directions enter function not to include an extra space."
        NOTES.Text = NOTES.Text & vbnewline & "VER: 2.6.4.0 - Some verisons of this have some added security for trial users. First generation mailing function."
        NOTES.Text = NOTES.Text & vbnewline & "VER: 2.7.0.0 - The Shopping List was prohibited to trial users along with some conversions in the ''Mix Master'' and the inability to use the ''Recipe Conversion Tool''. These are important items to the application and took a great deal of time and trials."
        NOTES.Text = NOTES.Text & vbnewline & "VER: 2.8.0.0 - The custom list maker was added and email functions were added to recipes, shopping List(s) Running on downloads 4/25/2013"
        NOTES.Text = NOTES.Text & vbnewline & "VER: 2.9.0.0 - The option for pictures was added and a solution to previous versions not including them was put into place. The recipe lists are now alphabetized also. Build April 22, 2013. Active on site but not downloads.com"
        NOTES.Text = NOTES.Text & vbnewline & "VER: 3.0.0.0 - Enhanced miscellaneous features."
        NOTES.Text = NOTES.Text & vbnewline & "VER: 3.1.0.0 - More secure license analysis and small other fixes. (Less conversions in Mix Master)"


        ' Setting the caption here overrides whatever caption the designer gives the form.
        Me.Text = "About Chef's Dream"


        ' The license key is copied as is from Counter's Active_code text, following the same
        ' load-time rule as the registration line.
        lic_code.Text = "License Key: " & Counter.Active_code.Text

        ' This line is fixed text; no activation value is read from Counter.
        act_code.Text = "Activation Code: Hidden - Build Date : 10/8/2013"



    End Sub




    Private Sub PictureBox1_DoubleClick(sender As Object, e As EventArgs) Handles PictureBox1.DoubleClick
        ' Starting a URL hands it to the shell, which opens it in the system's default browser.
        ' The form does not wait for the browser.
        System.Diagnostics.Process.Start("http://www.recipevendor.example")
    End Sub
End Class
