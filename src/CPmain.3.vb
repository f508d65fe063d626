' Main window of the program: it holds control fields and wires input events to one recalculation
' path. On load it sets the window title from a label's text, opens the about window, attaches the
' drawing handler and runs a first calculation and repaint. After that, every edit to the listed
' text boxes, check boxes and combo boxes calls Punz_calcula and then repaints P_Dib. The menu
' items only close this form or show the about window again.
Partial Public Class CPmain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These controls are declared WithEvents so that Handles clauses, such as the long list on
    ''' Punz_TextChange, can bind their events; removing WithEvents from a listed control breaks
    ''' that clause at compile time.
    ''' </summary>
    Friend WithEvents ComboBox27 As System.Windows.Forms.ComboBox
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents Label286 As System.Windows.Forms.Label
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Label342 As System.Windows.Forms.Label
    Friend WithEvents Label341 As System.Windows.Forms.Label
    Friend WithEvents Label319 As System.Windows.Forms.Label
    Friend WithEvents Label330 As System.Windows.Forms.Label
    Friend WithEvents Label333 As System.Windows.Forms.Label
    Friend WithEvents Label334 As System.Windows.Forms.Label
    Friend WithEvents Label335 As System.Windows.Forms.Label
    Friend WithEvents Label336 As System.Windows.Forms.Label
    Friend WithEvents Label337 As System.Windows.Forms.Label
    Friend WithEvents Label338 As System.Windows.Forms.Label
    Friend WithEvents Label339 As System.Windows.Forms.Label
    Friend WithEvents Label340 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents Label300 As System.Windows.Forms.Label
    Friend WithEvents Label301 As System.Windows.Forms.Label
    Friend WithEvents Label318 As System.Windows.Forms.Label
    Friend WithEvents Label343 As System.Windows.Forms.Label
    Friend WithEvents Label344 As System.Windows.Forms.Label
    Friend WithEvents Label347 As System.Windows.Forms.Label
    Friend WithEvents Label350 As System.Windows.Forms.Label
    Friend WithEvents Label352 As System.Windows.Forms.Label
    Friend WithEvents Label357 As System.Windows.Forms.Label
    Friend WithEvents Label360 As System.Windows.Forms.Label
    Friend WithEvents Label362 As System.Windows.Forms.Label
    Friend WithEvents Label349 As System.Windows.Forms.Label
    Friend WithEvents Label348 As System.Windows.Forms.Label
    Friend WithEvents Label346 As System.Windows.Forms.Label
    Friend WithEvents Label345 As System.Windows.Forms.Label
    Friend WithEvents Label354 As System.Windows.Forms.Label
    Friend WithEvents Label353 As System.Windows.Forms.Label
    Friend WithEvents Label351 As System.Windows.Forms.Label
    Friend WithEvents Label355 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' P_tb08 is one of the inputs in the Punz_TextChange list, so any edit to it triggers a
    ''' recalculation and redraw.
    ''' </summary>
    Friend WithEvents P_tb08 As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' tex is shared form state, not a local, so the value set here is visible to other members
        ' of the class.
        tex = Label181.Text
        dc(tex)
        ' The title is read from tex after dc has received it, so any change dc makes to tex shows
        ' in the window title.
        Me.Text = tex
        CPabout.Show()
        ' The Paint handler is attached in code, not through Handles, and here before the first
        ' Refresh, so the initial repaint already runs P_Dib_Paint.
        AddHandler P_Dib.Paint, AddressOf P_Dib_Paint
        ' The calculation runs before Refresh so the first drawing reflects the starting values of
        ' the inputs rather than an empty state.
        Punz_calcula()
        P_Dib.Refresh()

    End Sub

    ''' <summary>
    ''' One handler serves every input, whether text, check or combo change, so editing any field,
    ''' even one character at a time, gives a full recalculation and repaint.
    ''' </summary>
    Private Sub Punz_TextChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged, TextBox10.TextChanged, TextBox2.TextChanged, TextBox3.TextChanged, TextBox4.TextChanged, TextBox5.TextChanged, TextBox6.TextChanged, TextBox7.TextChanged, TextBox8.TextChanged, TextBox9.TextChanged, P_tb01.TextChanged, P_tb02.TextChanged, P_tb03.TextChanged, P_tb04.TextChanged, P_tb05.TextChanged, P_tb06.TextChanged, P_tb07.TextChanged, P_tb08.TextChanged, P_tb10.TextChanged, CheckBox1.CheckedChanged, CheckBox2.CheckedChanged, ComboBox1.TextChanged, ComboBox2.TextChanged, p_cb1.TextChanged, p_cb2.TextChanged, p_cb3.TextChanged, p_cb4.TextChanged
        Punz_calcula()
        ' Refresh invalidates P_Dib and repaints it at once, so the drawing never lags behind the
        ' values Punz_calcula just computed.
        P_Dib.Refresh()
    End Sub

    Private Sub SalirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem.Click
        ' Close raises the form's closing events; whether the process exits depends on this being
        ' the startup form.
        Me.Close()
    End Sub

    Private Sub AcercaDeCalcútilesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcercaDeCalcútilesToolStripMenuItem.Click
        ' Calling Show on the form name uses the VB default instance, so the same about window
        ' opened at load is shown again.
        CPabout.Show()
    End Sub

End Class
