' Gives a control panel user control its UI behaviour. On load it labels eight relay-setup child
' controls. One shared scroll handler copies sixteen scroll bars, a Back and a Main for each
' plate, into matching labels. Paired CheckedChanged handlers make groups of check boxes act as
' mutually exclusive options. Each of these handlers acts only when its own box becomes checked,
' so the unchecking it does fires the other handlers without further changes. Nothing keeps a box
' checked, so a group can end with none selected.
Partial Public Class ControlPannel_03_01
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Sets the name label inside each of the eight relay-setup controls at load, numbering them 1
    ''' to 8 in the same order as the control names.
    ''' </summary>
    Private Sub ControlPannel_03_01_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ControlPlate_RelaySetup1.lbControlPlateName.Text = "Control Plate 1"
        ControlPlate_RelaySetup2.lbControlPlateName.Text = "Control Plate 2"
        ControlPlate_RelaySetup3.lbControlPlateName.Text = "Control Plate 3"
        ControlPlate_RelaySetup4.lbControlPlateName.Text = "Control Plate 4"
        ControlPlate_RelaySetup5.lbControlPlateName.Text = "Control Plate 5"
        ControlPlate_RelaySetup6.lbControlPlateName.Text = "Control Plate 6"
        ControlPlate_RelaySetup7.lbControlPlateName.Text = "Control Plate 7"
        ControlPlate_RelaySetup8.lbControlPlateName.Text = "Control Plate 8"

    End Sub

    ''' <summary>
    ''' One handler serves all sixteen scroll bars and refreshes every label, not just the sender's,
    ''' so each label matches its bar after any change. For example, moving hsbCP3Main to 42 shows
    ''' "42" in lbCP3Main and rewrites the other fifteen labels with their unchanged values.
    ''' </summary>
    Private Sub hsbCP1Back_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hsbCP1Back.ValueChanged, hsbCP1Main.ValueChanged,
        hsbCP2Back.ValueChanged, hsbCP2Main.ValueChanged,
        hsbCP3Back.ValueChanged, hsbCP3Main.ValueChanged,
        hsbCP4Back.ValueChanged, hsbCP4Main.ValueChanged,
        hsbCP5Back.ValueChanged, hsbCP5Main.ValueChanged,
        hsbCP6Back.ValueChanged, hsbCP6Main.ValueChanged,
        hsbCP7Back.ValueChanged, hsbCP7Main.ValueChanged,
        hsbCP8Back.ValueChanged, hsbCP8Main.ValueChanged

        ' The Integer Value is converted implicitly to text on each assignment.
        lbCP1Back.Text = hsbCP1Back.Value
        lbCP2Back.Text = hsbCP2Back.Value
        lbCP3Back.Text = hsbCP3Back.Value
        lbCP4Back.Text = hsbCP4Back.Value
        lbCP5Back.Text = hsbCP5Back.Value
        lbCP6Back.Text = hsbCP6Back.Value
        lbCP7Back.Text = hsbCP7Back.Value
        lbCP8Back.Text = hsbCP8Back.Value

        lbCP1Main.Text = hsbCP1Main.Value
        lbCP2Main.Text = hsbCP2Main.Value
        lbCP3Main.Text = hsbCP3Main.Value
        lbCP4Main.Text = hsbCP4Main.Value
        lbCP5Main.Text = hsbCP5Main.Value
        lbCP6Main.Text = hsbCP6Main.Value
        lbCP7Main.Text = hsbCP7Main.Value
        lbCP8Main.Text = hsbCP8Main.Value

    End Sub

    ''' <summary>
    ''' Aux1_NO and Aux1_NC form an exclusive pair: checking one unchecks the other, while
    ''' unchecking either leaves both clear.
    ''' </summary>
    Private Sub Aux1_NO_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aux1_NO.CheckedChanged

        If Aux1_NO.Checked = True Then Aux1_NC.Checked = False

    End Sub

    ''' <summary>
    ''' Same pairing rule for Aux2_NO and Aux2_NC.
    ''' </summary>
    Private Sub Aux2_NO_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aux2_NO.CheckedChanged

        If Aux2_NO.Checked = True Then Aux2_NC.Checked = False

    End Sub

    Private Sub Aux1_NC_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aux1_NC.CheckedChanged

        If Aux1_NC.Checked = True Then Aux1_NO.Checked = False

    End Sub

    Private Sub Aux2_NC_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aux2_NC.CheckedChanged

        If Aux2_NC.Checked = True Then Aux2_NO.Checked = False

    End Sub

    ''' <summary>
    ''' The Aux1 mode boxes On, Off, Tog, Fol and Master form a five-way exclusive group, and each
    ''' handler clears the other four. In a single-line If, every colon-separated statement belongs
    ''' to the Then part, so all four clears run only when this box was checked.
    ''' </summary>
    Private Sub Aux1_On_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aux1_On.CheckedChanged

        If Aux1_On.Checked = True Then Aux1_Off.Checked = False : Aux1_Tog.Checked = False : Aux1_Fol.Checked = False : Aux1_Master.Checked = False

    End Sub

    Private Sub Aux1_Off_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aux1_Off.CheckedChanged

        If Aux1_Off.Checked = True Then Aux1_On.Checked = False : Aux1_Tog.Checked = False : Aux1_Fol.Checked = False : Aux1_Master.Checked = False

    End Sub

    Private Sub Aux1_Tog_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aux1_Tog.CheckedChanged

        If Aux1_Tog.Checked = True Then Aux1_Off.Checked = False : Aux1_On.Checked = False : Aux1_Fol.Checked = False : Aux1_Master.Checked = False

    End Sub

    Private Sub Aux1_Fol_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aux1_Fol.CheckedChanged

        If Aux1_Fol.Checked = True Then Aux1_Off.Checked = False : Aux1_Tog.Checked = False : Aux1_On.Checked = False : Aux1_Master.Checked = False

    End Sub

    ''' <summary>
    ''' Master takes part in the Aux1 group on equal terms and is cleared by every other Aux1 mode
    ''' handler.
    ''' </summary>
    Private Sub Aux1_Master_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aux1_Master.CheckedChanged

        If Aux1_Master.Checked = True Then Aux1_Off.Checked = False : Aux1_Tog.Checked = False : Aux1_Fol.Checked = False : Aux1_On.Checked = False

    End Sub

    ''' <summary>
    ''' The Aux2 mode group has four options, and these handlers clear three others each, with no
    ''' Master among them.
    ''' </summary>
    Private Sub Aux2_On_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aux2_On.CheckedChanged

        If Aux2_On.Checked = True Then Aux2_Off.Checked = False : Aux2_Tog.Checked = False : Aux2_Fol.Checked = False

    End Sub

    Private Sub Aux2_Off_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aux2_Off.CheckedChanged

        If Aux2_Off.Checked = True Then Aux2_On.Checked = False : Aux2_Tog.Checked = False : Aux2_Fol.Checked = False

    End Sub

    Private Sub Aux2_Tog_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aux2_Tog.CheckedChanged

        If Aux2_Tog.Checked = True Then Aux2_Off.Checked = False : Aux2_On.Checked = False : Aux2_Fol.Checked = False

    End Sub

    Private Sub Aux2_Fol_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aux2_Fol.CheckedChanged

        If Aux2_Fol.Checked = True Then Aux2_Off.Checked = False : Aux2_Tog.Checked = False : Aux2_On.Checked = False

    End Sub


End Class
