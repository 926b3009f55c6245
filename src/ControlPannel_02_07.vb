' A user control whose load handler keeps references to the first four pages of TabBox in fields,
' and whose SetFactoryDefaults builds a default memory image and passes it to LoadData. The image
' is an array of 301 two-character hex strings, indexed by memory position. The tab fields hold
' nothing until the Load event has run.
Partial Public Class ControlPannel_02_07
    Inherits System.Windows.Forms.UserControl

    Private Sub ControlPannel_02_07_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each field is taken by page index, so it depends on TabBox's page order; reordering the
        ' pages in the designer changes which page each field holds.
        TabStore_Address = TabBox.TabPages(0)
        TabStore_LossOfData = TabBox.TabPages(1)
        TabStore_RelaySwitchingLevels = TabBox.TabPages(2)
        TabStore_CurtainControl = TabBox.TabPages(3)

        Exit Sub
    End Sub

    Public Sub SetFactoryDefaults()
        ' An upper bound of 300 gives indices 0 through 300, which is 301 entries.
        Dim DefaultData(300) As String

        'Set all memory to FF
        Dim i As Integer
        ' Every position starts as "FF", so any index not assigned below (for example 4, 6 to 15,
        ' 58 to 63 or 113 to 300) is passed on as "FF".
        For i = 0 To 300
            DefaultData(i) = "FF"
        Next
        DefaultData(0) = "02"
        DefaultData(1) = "30"
        DefaultData(2) = "37"
        DefaultData(3) = "20"
        DefaultData(5) = "00"

        DefaultData(16) = "01"                                                  'Address
        DefaultData(17) = "01"                                                  'Curtain address
        DefaultData(18) = "01"
        DefaultData(19) = "02"
        DefaultData(20) = "01"
        DefaultData(21) = "03"
        DefaultData(22) = "01"
        DefaultData(23) = "04"
        DefaultData(24) = "01"
        DefaultData(25) = "05"
        DefaultData(26) = "01"
        DefaultData(27) = "06"
        DefaultData(28) = "01"
        DefaultData(29) = "07"
        DefaultData(30) = "01"
        DefaultData(31) = "08"
        DefaultData(32) = "01"                                                  'Curtain conects

        DefaultData(33) = "01"                                                  'Motor direction
        DefaultData(34) = "01"
        DefaultData(35) = "01"
        DefaultData(36) = "01"
        DefaultData(37) = "01"
        DefaultData(38) = "01"
        DefaultData(39) = "01"
        ' All eight entries from 40 through 47 get the same value.
        DefaultData(40) = "3C"                                                  'Set swing time
        DefaultData(41) = "3C"
        DefaultData(42) = "3C"
        DefaultData(43) = "3C"
        DefaultData(44) = "3C"
        DefaultData(45) = "3C"
        DefaultData(46) = "3C"
        DefaultData(47) = "3C"

        DefaultData(48) = "00"                                                  'Reversing painting
        DefaultData(49) = "00"
        DefaultData(50) = "00"
        DefaultData(51) = "00"
        DefaultData(52) = "00"
        DefaultData(53) = "00"
        DefaultData(54) = "00"
        DefaultData(55) = "00"

        DefaultData(56) = "FF"                                                  'Backlight timeout
        DefaultData(57) = "08"

        DefaultData(64) = "05"
        DefaultData(65) = "05"
        DefaultData(66) = "05"
        DefaultData(67) = "05"
        DefaultData(68) = "05"
        DefaultData(69) = "05"
        DefaultData(70) = "05"
        DefaultData(71) = "05"
        DefaultData(72) = "05"
        DefaultData(73) = "05"
        DefaultData(74) = "05"
        DefaultData(75) = "05"
        DefaultData(76) = "05"
        DefaultData(77) = "05"
        DefaultData(78) = "05"
        DefaultData(79) = "05"

        ' Position 80 is copied from MisaNor.UnitMemory rather than set to a fixed value, so the
        ' default image keeps whatever that array holds at that position.
        DefaultData(80) = MisaNor.UnitMemory(80)

        ' These eight entries are single characters "1" to "8", not two-character hex strings like
        ' the other entries.
        DefaultData(81) = "1"
        DefaultData(82) = "2"
        DefaultData(83) = "3"
        DefaultData(84) = "4"
        DefaultData(85) = "5"
        DefaultData(86) = "6"
        DefaultData(87) = "7"
        DefaultData(88) = "8"

        DefaultData(89) = "00"
        DefaultData(90) = "00"
        DefaultData(91) = "00"
        DefaultData(92) = "00"
        DefaultData(93) = "32"
        DefaultData(94) = "32"
        DefaultData(95) = "32"
        DefaultData(96) = "32"

        DefaultData(97) = "05"
        DefaultData(98) = "05"
        DefaultData(99) = "05"
        DefaultData(100) = "05"

        DefaultData(112) = "AA"

        ' The whole array, including the untouched "FF" positions, goes to LoadData in one call.
        LoadData(DefaultData)

        Exit Sub
    End Sub

End Class
