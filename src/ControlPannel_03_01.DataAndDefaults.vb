' Builds the 301-cell memory image that the panel shows and edits, with each cell held as a hex
' string. SetFactoryDefaults fills every cell with "FF" and then writes a fixed set of default
' cells, picking one of two layouts by the exact text of MisaNor.lblDeviceVersion. GetData starts
' from that default image and overwrites the cells the panel controls: label values, plate type
' bytes, per-button relay cells and packed auxiliary bytes. It then hands the result to
' MisaNor.DisplayMemory. Both methods read the same version label, so their layouts stay aligned
' only while that text is unchanged between the two calls.
Option Explicit On

Imports System
Imports vb = Microsoft.VisualBasic

Partial Public Class ControlPannel_03_01
    Inherits System.Windows.Forms.UserControl

#Region " Data Related "
    ''' <summary>
    ''' Reads the panel controls into a copy of the factory image and stores the result in
    ''' MisaNor.DisplayMemory. Cell addresses are written as hex strings and converted with
    ''' Convert.ToInt16(..., 16), so "2A" is cell 42.
    ''' </summary>
    Public Function GetData() As Boolean
        ' Starting from the defaults means every cell not written below (header cells, cell 0x10,
        ' unused "FF" cells) keeps its default value. Passing False keeps LoadData from being
        ' called while the controls are being read.
        Dim FDmem() As String = SetFactoryDefaults(False)

        ' Abin is reused as a scratch string of '0'/'1' characters for each packed byte. Its bits
        ' are placed most-significant first by concatenation and then parsed in base 2, so the
        ' order of the concatenations fixes which control lands on which bit.
        Dim Abin As String
        Dim FWver As String
        FWver = MisaNor.lblDeviceVersion.Text
        ' The match is exact, including the trailing space. Any other label text, including an
        ' empty one, takes Case Else. The two branches differ only in where the plate type bytes
        ' and the relay cells are stored; the label cells and the auxiliary cells 0x71, 0x72, 0x75
        ' and 0x76 are the same in both.
        Select Case FWver

            Case "Version: MSS_R03 "
                ' Each Back label is parsed as a decimal Int16 and written back as uppercase hex
                ' of at least two digits. For example, "12" becomes "0C" and "255" becomes "FF",
                ' but "256" becomes the three-character "100". Text that is not a number throws
                ' here, before DisplayMemory is assigned, so the previous DisplayMemory stays in
                ' place.
                FDmem(CInt(Convert.ToInt16("20", 16))) = Convert.ToInt16(lbCP1Back.Text).ToString("X2")
                FDmem(CInt(Convert.ToInt16("21", 16))) = Convert.ToInt16(lbCP2Back.Text).ToString("X2")
                FDmem(CInt(Convert.ToInt16("22", 16))) = Convert.ToInt16(lbCP3Back.Text).ToString("X2")
                FDmem(CInt(Convert.ToInt16("23", 16))) = Convert.ToInt16(lbCP4Back.Text).ToString("X2")
                FDmem(CInt(Convert.ToInt16("24", 16))) = Convert.ToInt16(lbCP5Back.Text).ToString("X2")
                FDmem(CInt(Convert.ToInt16("25", 16))) = Convert.ToInt16(lbCP6Back.Text).ToString("X2")
                FDmem(CInt(Convert.ToInt16("26", 16))) = Convert.ToInt16(lbCP7Back.Text).ToString("X2")
                FDmem(CInt(Convert.ToInt16("27", 16))) = Convert.ToInt16(lbCP8Back.Text).ToString("X2")

                ' The Main labels use the same decimal-to-hex conversion. Plate n goes to cell
                ' 0x27 + n, so plate 1 lands at 0x28 and plate 8 at 0x2F.
                FDmem(CInt(Convert.ToInt16("28", 16))) = Convert.ToInt16(lbCP1Main.Text).ToString("X2")
                FDmem(CInt(Convert.ToInt16("29", 16))) = Convert.ToInt16(lbCP2Main.Text).ToString("X2")
                FDmem(CInt(Convert.ToInt16("2A", 16))) = Convert.ToInt16(lbCP3Main.Text).ToString("X2")
                FDmem(CInt(Convert.ToInt16("2B", 16))) = Convert.ToInt16(lbCP4Main.Text).ToString("X2")
                FDmem(CInt(Convert.ToInt16("2C", 16))) = Convert.ToInt16(lbCP5Main.Text).ToString("X2")
                FDmem(CInt(Convert.ToInt16("2D", 16))) = Convert.ToInt16(lbCP6Main.Text).ToString("X2")
                FDmem(CInt(Convert.ToInt16("2E", 16))) = Convert.ToInt16(lbCP7Main.Text).ToString("X2")
                FDmem(CInt(Convert.ToInt16("2F", 16))) = Convert.ToInt16(lbCP8Main.Text).ToString("X2")

                ' Button4's string comes first, so its bits are the most significant and Button1's
                ' are the least. For example, if the four properties returned "01", "00", "10" and
                ' "11" (Button4 down to Button1), Abin would be "01001011". That is 0x4B, stored
                ' as "4B".
                Abin = ControlPlate_RelaySetup1.Type_Button4 & ControlPlate_RelaySetup1.Type_Button3 & ControlPlate_RelaySetup1.Type_Button2 & ControlPlate_RelaySetup1.Type_Button1
                ' In this layout, plate n's type byte goes to cell 0x07 + n. Convert.ToInt16 with
                ' base 2 accepts only '0' and '1' characters. The same pattern repeats for plates
                ' 2 to 8 at 0x09 through 0x0F.
                FDmem(CInt(Convert.ToInt16("08", 16))) = Convert.ToInt16(Abin, 2).ToString("X2")

                Abin = ControlPlate_RelaySetup2.Type_Button4 & ControlPlate_RelaySetup2.Type_Button3 & ControlPlate_RelaySetup2.Type_Button2 & ControlPlate_RelaySetup2.Type_Button1
                FDmem(CInt(Convert.ToInt16("09", 16))) = Convert.ToInt16(Abin, 2).ToString("X2")

                Abin = ControlPlate_RelaySetup3.Type_Button4 & ControlPlate_RelaySetup3.Type_Button3 & ControlPlate_RelaySetup3.Type_Button2 & ControlPlate_RelaySetup3.Type_Button1
                FDmem(CInt(Convert.ToInt16("0A", 16))) = Convert.ToInt16(Abin, 2).ToString("X2")

                Abin = ControlPlate_RelaySetup4.Type_Button4 & ControlPlate_RelaySetup4.Type_Button3 & ControlPlate_RelaySetup4.Type_Button2 & ControlPlate_RelaySetup4.Type_Button1
                FDmem(CInt(Convert.ToInt16("0B", 16))) = Convert.ToInt16(Abin, 2).ToString("X2")

                Abin = ControlPlate_RelaySetup5.Type_Button4 & ControlPlate_RelaySetup5.Type_Button3 & ControlPlate_RelaySetup5.Type_Button2 & ControlPlate_RelaySetup5.Type_Button1
                FDmem(CInt(Convert.ToInt16("0C", 16))) = Convert.ToInt16(Abin, 2).ToString("X2")

                Abin = ControlPlate_RelaySetup6.Type_Button4 & ControlPlate_RelaySetup6.Type_Button3 & ControlPlate_RelaySetup6.Type_Button2 & ControlPlate_RelaySetup6.Type_Button1
                FDmem(CInt(Convert.ToInt16("0D", 16))) = Convert.ToInt16(Abin, 2).ToString("X2")

                Abin = ControlPlate_RelaySetup7.Type_Button4 & ControlPlate_RelaySetup7.Type_Button3 & ControlPlate_RelaySetup7.Type_Button2 & ControlPlate_RelaySetup7.Type_Button1
                FDmem(CInt(Convert.ToInt16("0E", 16))) = Convert.ToInt16(Abin, 2).ToString("X2")

                Abin = ControlPlate_RelaySetup8.Type_Button4 & ControlPlate_RelaySetup8.Type_Button3 & ControlPlate_RelaySetup8.Type_Button2 & ControlPlate_RelaySetup8.Type_Button1
                FDmem(CInt(Convert.ToInt16("0F", 16))) = Convert.ToInt16(Abin, 2).ToString("X2")


                ' This builds the two low bits from the Aux1 mode options. Each later check
                ' overwrites the earlier ones, so the last checked option in this order decides.
                ' If none is checked, the preset "10" is kept.
                Abin = "10"
                If Aux1_Off.Checked = True Then Abin = "00"
                If Aux1_On.Checked = True Then Abin = "01"
                If Aux1_Tog.Checked = True Then Abin = "10"
                If Aux1_Fol.Checked = True Then Abin = "11"
                ' Master produces the same "11" as Fol in this byte. The two are told apart only
                ' by bit 4 of cell 0x76, built further down.
                If Aux1_Master.Checked = True Then Abin = "11"

                ' The Aux2 mode bits are prepended, so they sit just above Aux1's. Aux2 therefore
                ' occupies bits 3–2 and Aux1 bits 1–0.
                If Aux2_Off.Checked = True Then Abin = "00" & Abin
                If Aux2_On.Checked = True Then Abin = "01" & Abin
                If Aux2_Tog.Checked = True Then Abin = "10" & Abin
                If Aux2_Fol.Checked = True Then Abin = "11" & Abin
                ' With one Aux2 option checked, Abin is already four characters long. Only when no
                ' Aux2 option is checked does it stay at two, and then "10" is prepended as the
                ' Aux2 default.
                If Abin.Length <> 4 Then Abin = "10" & Abin

                ' "1010" becomes the fixed high nibble. For example, Aux1 On ("01") with Aux2 Fol
                ' ("11") gives "10101101", which is 0xAD in cell 0x75. With nothing checked, the
                ' result is "10101010", which is 0xAA.
                Abin = "1010" & Abin
                FDmem(CInt(Convert.ToInt16("75", 16))) = Convert.ToInt16(Abin, 2).ToString("X2")


                ' Relay values are copied as-is, with no conversion, so the Relays_Button
                ' properties must already be in the hex-string form used by every other cell.
                ' Plate n's four buttons occupy cells 0x30 + 4·(n−1) to 0x33 + 4·(n−1); plate 3,
                ' for example, starts at 0x38.
                FDmem(CInt(Convert.ToInt16("30", 16))) = ControlPlate_RelaySetup1.Relays_Button1
                FDmem(CInt(Convert.ToInt16("31", 16))) = ControlPlate_RelaySetup1.Relays_Button2
                FDmem(CInt(Convert.ToInt16("32", 16))) = ControlPlate_RelaySetup1.Relays_Button3
                FDmem(CInt(Convert.ToInt16("33", 16))) = ControlPlate_RelaySetup1.Relays_Button4

                FDmem(CInt(Convert.ToInt16("34", 16))) = ControlPlate_RelaySetup2.Relays_Button1
                FDmem(CInt(Convert.ToInt16("35", 16))) = ControlPlate_RelaySetup2.Relays_Button2
                FDmem(CInt(Convert.ToInt16("36", 16))) = ControlPlate_RelaySetup2.Relays_Button3
                FDmem(CInt(Convert.ToInt16("37", 16))) = ControlPlate_RelaySetup2.Relays_Button4

                FDmem(CInt(Convert.ToInt16("38", 16))) = ControlPlate_RelaySetup3.Relays_Button1
                FDmem(CInt(Convert.ToInt16("39", 16))) = ControlPlate_RelaySetup3.Relays_Button2
                FDmem(CInt(Convert.ToInt16("3A", 16))) = ControlPlate_RelaySetup3.Relays_Button3
                FDmem(CInt(Convert.ToInt16("3B", 16))) = ControlPlate_RelaySetup3.Relays_Button4

                FDmem(CInt(Convert.ToInt16("3C", 16))) = ControlPlate_RelaySetup4.Relays_Button1
                FDmem(CInt(Convert.ToInt16("3D", 16))) = ControlPlate_RelaySetup4.Relays_Button2
                FDmem(CInt(Convert.ToInt16("3E", 16))) = ControlPlate_RelaySetup4.Relays_Button3
                FDmem(CInt(Convert.ToInt16("3F", 16))) = ControlPlate_RelaySetup4.Relays_Button4

                FDmem(CInt(Convert.ToInt16("40", 16))) = ControlPlate_RelaySetup5.Relays_Button1
                FDmem(CInt(Convert.ToInt16("41", 16))) = ControlPlate_RelaySetup5.Relays_Button2
                FDmem(CInt(Convert.ToInt16("42", 16))) = ControlPlate_RelaySetup5.Relays_Button3
                FDmem(CInt(Convert.ToInt16("43", 16))) = ControlPlate_RelaySetup5.Relays_Button4

                FDmem(CInt(Convert.ToInt16("44", 16))) = ControlPlate_RelaySetup6.Relays_Button1
                FDmem(CInt(Convert.ToInt16("45", 16))) = ControlPlate_RelaySetup6.Relays_Button2
                FDmem(CInt(Convert.ToInt16("46", 16))) = ControlPlate_RelaySetup6.Relays_Button3
                FDmem(CInt(Convert.ToInt16("47", 16))) = ControlPlate_RelaySetup6.Relays_Button4

                FDmem(CInt(Convert.ToInt16("48", 16))) = ControlPlate_RelaySetup7.Relays_Button1
                FDmem(CInt(Convert.ToInt16("49", 16))) = ControlPlate_RelaySetup7.Relays_Button2
                FDmem(CInt(Convert.ToInt16("4A", 16))) = ControlPlate_RelaySetup7.Relays_Button3
                FDmem(CInt(Convert.ToInt16("4B", 16))) = ControlPlate_RelaySetup7.Relays_Button4

                FDmem(CInt(Convert.ToInt16("4C", 16))) = ControlPlate_RelaySetup8.Relays_Button1
                FDmem(CInt(Convert.ToInt16("4D", 16))) = ControlPlate_RelaySetup8.Relays_Button2
                FDmem(CInt(Convert.ToInt16("4E", 16))) = ControlPlate_RelaySetup8.Relays_Button3
                FDmem(CInt(Convert.ToInt16("4F", 16))) = ControlPlate_RelaySetup8.Relays_Button4


                ' The relay mask starts from R1 and prepends each following relay, so R1 is bit 0
                ' and R8 is bit 7. This Else-chain always yields exactly eight characters.
                If Aux1_R1.Checked = True Then Abin = "1" Else Abin = "0"
                If Aux1_R2.Checked = True Then Abin = "1" & Abin Else Abin = "0" & Abin
                If Aux1_R3.Checked = True Then Abin = "1" & Abin Else Abin = "0" & Abin
                If Aux1_R4.Checked = True Then Abin = "1" & Abin Else Abin = "0" & Abin
                If Aux1_R5.Checked = True Then Abin = "1" & Abin Else Abin = "0" & Abin
                If Aux1_R6.Checked = True Then Abin = "1" & Abin Else Abin = "0" & Abin
                If Aux1_R7.Checked = True Then Abin = "1" & Abin Else Abin = "0" & Abin
                If Aux1_R8.Checked = True Then Abin = "1" & Abin Else Abin = "0" & Abin
                ' For example, with only R1 and R3 checked the string is "00000101", which is
                ' 0x05. That gives "05" in cell 0x71 for Aux1.
                FDmem(CInt(Convert.ToInt16("71", 16))) = Convert.ToInt16(Abin, 2).ToString("X2")

                If Aux2_R1.Checked = True Then Abin = "1" Else Abin = "0"
                If Aux2_R2.Checked = True Then Abin = "1" & Abin Else Abin = "0" & Abin
                If Aux2_R3.Checked = True Then Abin = "1" & Abin Else Abin = "0" & Abin
                If Aux2_R4.Checked = True Then Abin = "1" & Abin Else Abin = "0" & Abin
                If Aux2_R5.Checked = True Then Abin = "1" & Abin Else Abin = "0" & Abin
                If Aux2_R6.Checked = True Then Abin = "1" & Abin Else Abin = "0" & Abin
                If Aux2_R7.Checked = True Then Abin = "1" & Abin Else Abin = "0" & Abin
                If Aux2_R8.Checked = True Then Abin = "1" & Abin Else Abin = "0" & Abin
                ' The Aux2 relay mask uses the same bit order and is stored in cell 0x72.
                FDmem(CInt(Convert.ToInt16("72", 16))) = Convert.ToInt16(Abin, 2).ToString("X2")

                ' After the two appends the string is eight bits long. Master sets bit 4 (0x10),
                ' Aux2_NO sets bit 1 and Aux1_NO sets bit 0.
                If Aux1_Master.Checked = True Then Abin = "000100" Else Abin = "000000"
                If Aux2_NO.Checked = True Then Abin = Abin & "1" Else Abin = Abin & "0"
                If Aux1_NO.Checked = True Then Abin = Abin & "1" Else Abin = Abin & "0"

                ' For example, Master with both NO boxes checked gives "00010011", which is 0x13.
                ' With neither Master nor NO checked, the result is "00".
                FDmem(CInt(Convert.ToInt16("76", 16))) = Convert.ToInt16(Abin, 2).ToString("X2")

            ' This layout stores the same label and auxiliary cells as above, but moves the type
            ' bytes and relay cells. The defaults built in the matching Case Else of
            ' SetFactoryDefaults use the same positions.
            Case Else
                FDmem(CInt(Convert.ToInt16("20", 16))) = Convert.ToInt16(lbCP1Back.Text).ToString("X2")
                FDmem(CInt(Convert.ToInt16("21", 16))) = Convert.ToInt16(lbCP2Back.Text).ToString("X2")
                FDmem(CInt(Convert.ToInt16("22", 16))) = Convert.ToInt16(lbCP3Back.Text).ToString("X2")
                FDmem(CInt(Convert.ToInt16("23", 16))) = Convert.ToInt16(lbCP4Back.Text).ToString("X2")
                FDmem(CInt(Convert.ToInt16("24", 16))) = Convert.ToInt16(lbCP5Back.Text).ToString("X2")
                FDmem(CInt(Convert.ToInt16("25", 16))) = Convert.ToInt16(lbCP6Back.Text).ToString("X2")
                FDmem(CInt(Convert.ToInt16("26", 16))) = Convert.ToInt16(lbCP7Back.Text).ToString("X2")
                FDmem(CInt(Convert.ToInt16("27", 16))) = Convert.ToInt16(lbCP8Back.Text).ToString("X2")

                FDmem(CInt(Convert.ToInt16("28", 16))) = Convert.ToInt16(lbCP1Main.Text).ToString("X2")
                FDmem(CInt(Convert.ToInt16("29", 16))) = Convert.ToInt16(lbCP2Main.Text).ToString("X2")
                FDmem(CInt(Convert.ToInt16("2A", 16))) = Convert.ToInt16(lbCP3Main.Text).ToString("X2")
                FDmem(CInt(Convert.ToInt16("2B", 16))) = Convert.ToInt16(lbCP4Main.Text).ToString("X2")
                FDmem(CInt(Convert.ToInt16("2C", 16))) = Convert.ToInt16(lbCP5Main.Text).ToString("X2")
                FDmem(CInt(Convert.ToInt16("2D", 16))) = Convert.ToInt16(lbCP6Main.Text).ToString("X2")
                FDmem(CInt(Convert.ToInt16("2E", 16))) = Convert.ToInt16(lbCP7Main.Text).ToString("X2")
                FDmem(CInt(Convert.ToInt16("2F", 16))) = Convert.ToInt16(lbCP8Main.Text).ToString("X2")


                ' In this layout, plate n's type byte goes to cell 0x2F + n, that is 0x30 to 0x37.
                ' Cells 0x08–0x0F are not written, so they keep the "FF" left by the matching
                ' defaults.
                Abin = ControlPlate_RelaySetup1.Type_Button4 & ControlPlate_RelaySetup1.Type_Button3 & ControlPlate_RelaySetup1.Type_Button2 & ControlPlate_RelaySetup1.Type_Button1
                FDmem(CInt(Convert.ToInt16("30", 16))) = Convert.ToInt16(Abin, 2).ToString("X2")

                Abin = ControlPlate_RelaySetup2.Type_Button4 & ControlPlate_RelaySetup2.Type_Button3 & ControlPlate_RelaySetup2.Type_Button2 & ControlPlate_RelaySetup2.Type_Button1
                FDmem(CInt(Convert.ToInt16("31", 16))) = Convert.ToInt16(Abin, 2).ToString("X2")

                Abin = ControlPlate_RelaySetup3.Type_Button4 & ControlPlate_RelaySetup3.Type_Button3 & ControlPlate_RelaySetup3.Type_Button2 & ControlPlate_RelaySetup3.Type_Button1
                FDmem(CInt(Convert.ToInt16("32", 16))) = Convert.ToInt16(Abin, 2).ToString("X2")

                Abin = ControlPlate_RelaySetup4.Type_Button4 & ControlPlate_RelaySetup4.Type_Button3 & ControlPlate_RelaySetup4.Type_Button2 & ControlPlate_RelaySetup4.Type_Button1
                FDmem(CInt(Convert.ToInt16("33", 16))) = Convert.ToInt16(Abin, 2).ToString("X2")

                Abin = ControlPlate_RelaySetup5.Type_Button4 & ControlPlate_RelaySetup5.Type_Button3 & ControlPlate_RelaySetup5.Type_Button2 & ControlPlate_RelaySetup5.Type_Button1
                FDmem(CInt(Convert.ToInt16("34", 16))) = Convert.ToInt16(Abin, 2).ToString("X2")

                Abin = ControlPlate_RelaySetup6.Type_Button4 & ControlPlate_RelaySetup6.Type_Button3 & ControlPlate_RelaySetup6.Type_Button2 & ControlPlate_RelaySetup6.Type_Button1
                FDmem(CInt(Convert.ToInt16("35", 16))) = Convert.ToInt16(Abin, 2).ToString("X2")

                Abin = ControlPlate_RelaySetup7.Type_Button4 & ControlPlate_RelaySetup7.Type_Button3 & ControlPlate_RelaySetup7.Type_Button2 & ControlPlate_RelaySetup7.Type_Button1
                FDmem(CInt(Convert.ToInt16("36", 16))) = Convert.ToInt16(Abin, 2).ToString("X2")

                Abin = ControlPlate_RelaySetup8.Type_Button4 & ControlPlate_RelaySetup8.Type_Button3 & ControlPlate_RelaySetup8.Type_Button2 & ControlPlate_RelaySetup8.Type_Button1
                FDmem(CInt(Convert.ToInt16("37", 16))) = Convert.ToInt16(Abin, 2).ToString("X2")

                ' The mode nibble for cell 0x75 is built exactly as in the R03 branch, with Aux1
                ' in bits 1–0, Aux2 in bits 3–2 and high nibble 1010.
                Abin = "10"
                If Aux1_Off.Checked = True Then Abin = "00"
                If Aux1_On.Checked = True Then Abin = "01"
                If Aux1_Tog.Checked = True Then Abin = "10"
                If Aux1_Fol.Checked = True Then Abin = "11"
                If Aux1_Master.Checked = True Then Abin = "11"

                If Aux2_Off.Checked = True Then Abin = "00" & Abin
                If Aux2_On.Checked = True Then Abin = "01" & Abin
                If Aux2_Tog.Checked = True Then Abin = "10" & Abin
                If Aux2_Fol.Checked = True Then Abin = "11" & Abin
                If Abin.Length <> 4 Then Abin = "10" & Abin

                Abin = "1010" & Abin
                FDmem(CInt(Convert.ToInt16("75", 16))) = Convert.ToInt16(Abin, 2).ToString("X2")


                ' The relay cells start at 0x50 here: plate n's four buttons occupy 0x50 + 4·(n−1)
                ' onward, ending at 0x6F for plate 8. Cells 0x38–0x4F are not touched and stay
                ' "FF".
                FDmem(CInt(Convert.ToInt16("50", 16))) = ControlPlate_RelaySetup1.Relays_Button1
                FDmem(CInt(Convert.ToInt16("51", 16))) = ControlPlate_RelaySetup1.Relays_Button2
                FDmem(CInt(Convert.ToInt16("52", 16))) = ControlPlate_RelaySetup1.Relays_Button3
                FDmem(CInt(Convert.ToInt16("53", 16))) = ControlPlate_RelaySetup1.Relays_Button4

                FDmem(CInt(Convert.ToInt16("54", 16))) = ControlPlate_RelaySetup2.Relays_Button1
                FDmem(CInt(Convert.ToInt16("55", 16))) = ControlPlate_RelaySetup2.Relays_Button2
                FDmem(CInt(Convert.ToInt16("56", 16))) = ControlPlate_RelaySetup2.Relays_Button3
                FDmem(CInt(Convert.ToInt16("57", 16))) = ControlPlate_RelaySetup2.Relays_Button4

                FDmem(CInt(Convert.ToInt16("58", 16))) = ControlPlate_RelaySetup3.Relays_Button1
                FDmem(CInt(Convert.ToInt16("59", 16))) = ControlPlate_RelaySetup3.Relays_Button2
                FDmem(CInt(Convert.ToInt16("5A", 16))) = ControlPlate_RelaySetup3.Relays_Button3
                FDmem(CInt(Convert.ToInt16("5B", 16))) = ControlPlate_RelaySetup3.Relays_Button4

                FDmem(CInt(Convert.ToInt16("5C", 16))) = ControlPlate_RelaySetup4.Relays_Button1
                FDmem(CInt(Convert.ToInt16("5D", 16))) = ControlPlate_RelaySetup4.Relays_Button2
                FDmem(CInt(Convert.ToInt16("5E", 16))) = ControlPlate_RelaySetup4.Relays_Button3
                FDmem(CInt(Convert.ToInt16("5F", 16))) = ControlPlate_RelaySetup4.Relays_Button4

                FDmem(CInt(Convert.ToInt16("60", 16))) = ControlPlate_RelaySetup5.Relays_Button1
                FDmem(CInt(Convert.ToInt16("61", 16))) = ControlPlate_RelaySetup5.Relays_Button2
                FDmem(CInt(Convert.ToInt16("62", 16))) = ControlPlate_RelaySetup5.Relays_Button3
                FDmem(CInt(Convert.ToInt16("63", 16))) = ControlPlate_RelaySetup5.Relays_Button4

                FDmem(CInt(Convert.ToInt16("64", 16))) = ControlPlate_RelaySetup6.Relays_Button1
                FDmem(CInt(Convert.ToInt16("65", 16))) = ControlPlate_RelaySetup6.Relays_Button2
                FDmem(CInt(Convert.ToInt16("66", 16))) = ControlPlate_RelaySetup6.Relays_Button3
                FDmem(CInt(Convert.ToInt16("67", 16))) = ControlPlate_RelaySetup6.Relays_Button4

                FDmem(CInt(Convert.ToInt16("68", 16))) = ControlPlate_RelaySetup7.Relays_Button1
                FDmem(CInt(Convert.ToInt16("69", 16))) = ControlPlate_RelaySetup7.Relays_Button2
                FDmem(CInt(Convert.ToInt16("6A", 16))) = ControlPlate_RelaySetup7.Relays_Button3
                FDmem(CInt(Convert.ToInt16("6B", 16))) = ControlPlate_RelaySetup7.Relays_Button4

                FDmem(CInt(Convert.ToInt16("6C", 16))) = ControlPlate_RelaySetup8.Relays_Button1
                FDmem(CInt(Convert.ToInt16("6D", 16))) = ControlPlate_RelaySetup8.Relays_Button2
                FDmem(CInt(Convert.ToInt16("6E", 16))) = ControlPlate_RelaySetup8.Relays_Button3
                FDmem(CInt(Convert.ToInt16("6F", 16))) = ControlPlate_RelaySetup8.Relays_Button4


                ' The Aux1 and Aux2 masks use the same R1-as-bit-0 ordering as the R03 branch.
                If Aux1_R1.Checked = True Then Abin = "1" Else Abin = "0"
                If Aux1_R2.Checked = True Then Abin = "1" & Abin Else Abin = "0" & Abin
                If Aux1_R3.Checked = True Then Abin = "1" & Abin Else Abin = "0" & Abin
                If Aux1_R4.Checked = True Then Abin = "1" & Abin Else Abin = "0" & Abin
                If Aux1_R5.Checked = True Then Abin = "1" & Abin Else Abin = "0" & Abin
                If Aux1_R6.Checked = True Then Abin = "1" & Abin Else Abin = "0" & Abin
                If Aux1_R7.Checked = True Then Abin = "1" & Abin Else Abin = "0" & Abin
                If Aux1_R8.Checked = True Then Abin = "1" & Abin Else Abin = "0" & Abin
                FDmem(CInt(Convert.ToInt16("71", 16))) = Convert.ToInt16(Abin, 2).ToString("X2")

                If Aux2_R1.Checked = True Then Abin = "1" Else Abin = "0"
                If Aux2_R2.Checked = True Then Abin = "1" & Abin Else Abin = "0" & Abin
                If Aux2_R3.Checked = True Then Abin = "1" & Abin Else Abin = "0" & Abin
                If Aux2_R4.Checked = True Then Abin = "1" & Abin Else Abin = "0" & Abin
                If Aux2_R5.Checked = True Then Abin = "1" & Abin Else Abin = "0" & Abin
                If Aux2_R6.Checked = True Then Abin = "1" & Abin Else Abin = "0" & Abin
                If Aux2_R7.Checked = True Then Abin = "1" & Abin Else Abin = "0" & Abin
                If Aux2_R8.Checked = True Then Abin = "1" & Abin Else Abin = "0" & Abin
                FDmem(CInt(Convert.ToInt16("72", 16))) = Convert.ToInt16(Abin, 2).ToString("X2")

                ' Cell 0x76 uses the same layout as above: Master on bit 4, Aux2_NO on bit 1,
                ' Aux1_NO on bit 0.
                If Aux1_Master.Checked = True Then Abin = "000100" Else Abin = "000000"
                If Aux2_NO.Checked = True Then Abin = Abin & "1" Else Abin = Abin & "0"
                If Aux1_NO.Checked = True Then Abin = Abin & "1" Else Abin = Abin & "0"

                FDmem(CInt(Convert.ToInt16("76", 16))) = Convert.ToInt16(Abin, 2).ToString("X2")


        End Select

        ' The finished image is published only after every cell has been written, so an exception
        ' anywhere above leaves DisplayMemory as it was.
        MisaNor.DisplayMemory = FDmem
        ' The only return is this one, so a call that completes always returns True. Failures in
        ' the conversions surface as exceptions rather than as False.
        Return True
    End Function

    ''' <summary>
    ''' Builds a fresh default image for the current version label and returns it. It optionally
    ''' passes that image to LoadData. GetData assigns the Array result to a String() variable,
    ''' which relies on an implicit narrowing conversion.
    ''' </summary>
    Public Function SetFactoryDefaults(ByVal LoadDataToScreen As Boolean) As Array
        ' The upper bound is 300, so the array holds 301 cells, indexed 0 through 300.
        Dim SetDefaultsArray(300) As String
        Dim FWver As String
        FWver = MisaNor.lblDeviceVersion.Text
        ' This reads the same label and exact string as GetData. The R03 branch writes hex-named
        ' cells and the other branch writes decimal indices, but both cover the same header cells,
        ' cell 0x10, the label cells and cells 0x70–0x76.
        Select Case FWver
            Case "Version: MSS_R03 "
                Dim i As Integer
                ' Every cell is preset to "FF" first, so any cell not listed below, up to index
                ' 300, reads "FF".
                For i = 0 To 300
                    SetDefaultsArray(i) = "FF"
                Next

                ' Header cells 0–3 get fixed values. The only difference between the two branches
                ' in these cells is cell 2: "33" here and "31" in the other branch.
                SetDefaultsArray(CInt(Convert.ToInt16("00", 16))) = "03"
                SetDefaultsArray(CInt(Convert.ToInt16("01", 16))) = "30"
                SetDefaultsArray(CInt(Convert.ToInt16("02", 16))) = "33"
                SetDefaultsArray(CInt(Convert.ToInt16("03", 16))) = "20"
                ' Cell 0x10 is copied from MisaNor.UnitMemory instead of being reset, so the
                ' defaults keep whatever that array holds for this cell.
                SetDefaultsArray(CInt(Convert.ToInt16("10", 16))) = MisaNor.UnitMemory(CInt(Convert.ToInt16("10", 16)))

                ' Cells 0x20–0x2F, the Back and Main label cells, default to "07". GetData
                ' replaces all sixteen with values from the panel labels.
                SetDefaultsArray(CInt(Convert.ToInt16("20", 16))) = "07"
                SetDefaultsArray(CInt(Convert.ToInt16("21", 16))) = "07"
                SetDefaultsArray(CInt(Convert.ToInt16("22", 16))) = "07"
                SetDefaultsArray(CInt(Convert.ToInt16("23", 16))) = "07"

                SetDefaultsArray(CInt(Convert.ToInt16("24", 16))) = "07"
                SetDefaultsArray(CInt(Convert.ToInt16("25", 16))) = "07"
                SetDefaultsArray(CInt(Convert.ToInt16("26", 16))) = "07"
                SetDefaultsArray(CInt(Convert.ToInt16("27", 16))) = "07"

                SetDefaultsArray(CInt(Convert.ToInt16("28", 16))) = "07"
                SetDefaultsArray(CInt(Convert.ToInt16("29", 16))) = "07"
                SetDefaultsArray(CInt(Convert.ToInt16("2A", 16))) = "07"
                SetDefaultsArray(CInt(Convert.ToInt16("2B", 16))) = "07"

                SetDefaultsArray(CInt(Convert.ToInt16("2C", 16))) = "07"
                SetDefaultsArray(CInt(Convert.ToInt16("2D", 16))) = "07"
                SetDefaultsArray(CInt(Convert.ToInt16("2E", 16))) = "07"
                SetDefaultsArray(CInt(Convert.ToInt16("2F", 16))) = "07"


                ' In the R03 layout, cells 0x08–0x0F hold the eight plate type bytes that GetData
                ' rebuilds from Type_Button1–4.
                SetDefaultsArray(CInt(Convert.ToInt16("08", 16))) = "AA"
                SetDefaultsArray(CInt(Convert.ToInt16("09", 16))) = "AA"
                SetDefaultsArray(CInt(Convert.ToInt16("0A", 16))) = "AA"
                SetDefaultsArray(CInt(Convert.ToInt16("0B", 16))) = "AA"

                SetDefaultsArray(CInt(Convert.ToInt16("0C", 16))) = "AA"
                SetDefaultsArray(CInt(Convert.ToInt16("0D", 16))) = "AA"
                SetDefaultsArray(CInt(Convert.ToInt16("0E", 16))) = "AA"
                SetDefaultsArray(CInt(Convert.ToInt16("0F", 16))) = "AA"


                ' The relay cells 0x30–0x4F get a repeating one-bit pattern. Each block of eight
                ' cells steps 01, 02, 04 … 80. Because every plate uses four cells, plate 1 gets
                ' 01–08, plate 2 gets 10–80 and plate 3 starts again at 01.
                SetDefaultsArray(CInt(Convert.ToInt16("30", 16))) = "01"
                SetDefaultsArray(CInt(Convert.ToInt16("31", 16))) = "02"
                SetDefaultsArray(CInt(Convert.ToInt16("32", 16))) = "04"
                SetDefaultsArray(CInt(Convert.ToInt16("33", 16))) = "08"
                SetDefaultsArray(CInt(Convert.ToInt16("34", 16))) = "10"
                SetDefaultsArray(CInt(Convert.ToInt16("35", 16))) = "20"
                SetDefaultsArray(CInt(Convert.ToInt16("36", 16))) = "40"
                SetDefaultsArray(CInt(Convert.ToInt16("37", 16))) = "80"


                SetDefaultsArray(CInt(Convert.ToInt16("38", 16))) = "01"
                SetDefaultsArray(CInt(Convert.ToInt16("39", 16))) = "02"
                SetDefaultsArray(CInt(Convert.ToInt16("3A", 16))) = "04"
                SetDefaultsArray(CInt(Convert.ToInt16("3B", 16))) = "08"
                SetDefaultsArray(CInt(Convert.ToInt16("3C", 16))) = "10"
                SetDefaultsArray(CInt(Convert.ToInt16("3D", 16))) = "20"
                SetDefaultsArray(CInt(Convert.ToInt16("3E", 16))) = "40"
                SetDefaultsArray(CInt(Convert.ToInt16("3F", 16))) = "80"


                SetDefaultsArray(CInt(Convert.ToInt16("40", 16))) = "01"
                SetDefaultsArray(CInt(Convert.ToInt16("41", 16))) = "02"
                SetDefaultsArray(CInt(Convert.ToInt16("42", 16))) = "04"
                SetDefaultsArray(CInt(Convert.ToInt16("43", 16))) = "08"
                SetDefaultsArray(CInt(Convert.ToInt16("44", 16))) = "10"
                SetDefaultsArray(CInt(Convert.ToInt16("45", 16))) = "20"
                SetDefaultsArray(CInt(Convert.ToInt16("46", 16))) = "40"
                SetDefaultsArray(CInt(Convert.ToInt16("47", 16))) = "80"


                SetDefaultsArray(CInt(Convert.ToInt16("48", 16))) = "01"
                SetDefaultsArray(CInt(Convert.ToInt16("49", 16))) = "02"
                SetDefaultsArray(CInt(Convert.ToInt16("4A", 16))) = "04"
                SetDefaultsArray(CInt(Convert.ToInt16("4B", 16))) = "08"
                SetDefaultsArray(CInt(Convert.ToInt16("4C", 16))) = "10"
                SetDefaultsArray(CInt(Convert.ToInt16("4D", 16))) = "20"
                SetDefaultsArray(CInt(Convert.ToInt16("4E", 16))) = "40"
                SetDefaultsArray(CInt(Convert.ToInt16("4F", 16))) = "80"


                ' In the R03 layout, GetData never writes 0x50–0x6F. These values, all zero except
                ' 0x55 = "01" and 0x5A = "02", therefore pass through to DisplayMemory unchanged.
                SetDefaultsArray(CInt(Convert.ToInt16("50", 16))) = "00"
                SetDefaultsArray(CInt(Convert.ToInt16("51", 16))) = "00"
                SetDefaultsArray(CInt(Convert.ToInt16("52", 16))) = "00"
                SetDefaultsArray(CInt(Convert.ToInt16("53", 16))) = "00"

                SetDefaultsArray(CInt(Convert.ToInt16("54", 16))) = "00"
                SetDefaultsArray(CInt(Convert.ToInt16("55", 16))) = "01"
                SetDefaultsArray(CInt(Convert.ToInt16("56", 16))) = "00"
                SetDefaultsArray(CInt(Convert.ToInt16("57", 16))) = "00"

                SetDefaultsArray(CInt(Convert.ToInt16("58", 16))) = "00"
                SetDefaultsArray(CInt(Convert.ToInt16("59", 16))) = "00"
                SetDefaultsArray(CInt(Convert.ToInt16("5A", 16))) = "02"
                SetDefaultsArray(CInt(Convert.ToInt16("5B", 16))) = "00"

                SetDefaultsArray(CInt(Convert.ToInt16("5C", 16))) = "00"
                SetDefaultsArray(CInt(Convert.ToInt16("5D", 16))) = "00"
                SetDefaultsArray(CInt(Convert.ToInt16("5E", 16))) = "00"
                SetDefaultsArray(CInt(Convert.ToInt16("5F", 16))) = "00"

                SetDefaultsArray(CInt(Convert.ToInt16("60", 16))) = "00"
                SetDefaultsArray(CInt(Convert.ToInt16("61", 16))) = "00"
                SetDefaultsArray(CInt(Convert.ToInt16("62", 16))) = "00"
                SetDefaultsArray(CInt(Convert.ToInt16("63", 16))) = "00"

                SetDefaultsArray(CInt(Convert.ToInt16("64", 16))) = "00"
                SetDefaultsArray(CInt(Convert.ToInt16("65", 16))) = "00"
                SetDefaultsArray(CInt(Convert.ToInt16("66", 16))) = "00"
                SetDefaultsArray(CInt(Convert.ToInt16("67", 16))) = "00"


                SetDefaultsArray(CInt(Convert.ToInt16("68", 16))) = "00"
                SetDefaultsArray(CInt(Convert.ToInt16("69", 16))) = "00"
                SetDefaultsArray(CInt(Convert.ToInt16("6A", 16))) = "00"
                SetDefaultsArray(CInt(Convert.ToInt16("6B", 16))) = "00"

                SetDefaultsArray(CInt(Convert.ToInt16("6C", 16))) = "00"
                SetDefaultsArray(CInt(Convert.ToInt16("6D", 16))) = "00"
                SetDefaultsArray(CInt(Convert.ToInt16("6E", 16))) = "00"
                SetDefaultsArray(CInt(Convert.ToInt16("6F", 16))) = "00"


                ' Of 0x70–0x74, only 0x71 and 0x72 are rebuilt by GetData, from the Aux1 and Aux2
                ' relay checkboxes. Cells 0x70, 0x73 and 0x74 keep these values.
                SetDefaultsArray(CInt(Convert.ToInt16("70", 16))) = "AA"
                SetDefaultsArray(CInt(Convert.ToInt16("71", 16))) = "11"
                SetDefaultsArray(CInt(Convert.ToInt16("72", 16))) = "22"
                SetDefaultsArray(CInt(Convert.ToInt16("73", 16))) = "44"
                SetDefaultsArray(CInt(Convert.ToInt16("74", 16))) = "88"

                ' Cells 0x77–0x7A are zeroed only in the R03 layout. The other branch leaves them
                ' at "FF".
                SetDefaultsArray(CInt(Convert.ToInt16("77", 16))) = "00"
                SetDefaultsArray(CInt(Convert.ToInt16("78", 16))) = "00"
                SetDefaultsArray(CInt(Convert.ToInt16("79", 16))) = "00"
                SetDefaultsArray(CInt(Convert.ToInt16("7A", 16))) = "00"


                ' Cells 0x75 and 0x76 are set here in both branches, and GetData always overwrites
                ' both with the packed mode and flag bytes.
                SetDefaultsArray(CInt(Convert.ToInt16("75", 16))) = "FF"
                SetDefaultsArray(CInt(Convert.ToInt16("76", 16))) = "03"

            ' This branch writes the same kind of cells with decimal indices. 16 is 0x10, 32–47
            ' are 0x20–0x2F, 48–55 are 0x30–0x37 (type bytes), 80–111 are 0x50–0x6F (relay cells)
            ' and 112–118 are 0x70–0x76.
            Case Else
                Dim i As Integer
                For i = 0 To 300
                    SetDefaultsArray(i) = "FF"
                Next

                SetDefaultsArray(0) = "03"
                SetDefaultsArray(1) = "30"
                SetDefaultsArray(2) = "31"
                SetDefaultsArray(3) = "20"
                ' Index 16 is cell 0x10, copied from MisaNor.UnitMemory just as in the R03 branch.
                SetDefaultsArray(16) = MisaNor.UnitMemory(16)

                SetDefaultsArray(32) = "07"
                SetDefaultsArray(33) = "07"
                SetDefaultsArray(34) = "07"
                SetDefaultsArray(35) = "07"

                SetDefaultsArray(36) = "07"
                SetDefaultsArray(37) = "07"
                SetDefaultsArray(38) = "07"
                SetDefaultsArray(39) = "07"

                SetDefaultsArray(40) = "07"
                SetDefaultsArray(41) = "07"
                SetDefaultsArray(42) = "07"
                SetDefaultsArray(43) = "07"

                SetDefaultsArray(44) = "07"
                SetDefaultsArray(45) = "07"
                SetDefaultsArray(46) = "07"
                SetDefaultsArray(47) = "07"

                ' Indices 48–55 (0x30–0x37) are the type-byte cells in this layout. GetData's Case
                ' Else overwrites them from the plate controls.
                SetDefaultsArray(48) = "AA"
                SetDefaultsArray(49) = "AA"
                SetDefaultsArray(50) = "AA"
                SetDefaultsArray(51) = "AA"

                SetDefaultsArray(52) = "AA"
                SetDefaultsArray(53) = "AA"
                SetDefaultsArray(54) = "AA"
                SetDefaultsArray(55) = "AA"

                ' Indices 80–111 (0x50–0x6F) receive the same repeating one-bit relay pattern that
                ' the R03 branch puts at 0x30–0x4F. That matches where this layout's GetData
                ' writes the relay cells.
                SetDefaultsArray(80) = "01"
                SetDefaultsArray(81) = "02"
                SetDefaultsArray(82) = "04"
                SetDefaultsArray(83) = "08"
                SetDefaultsArray(84) = "10"
                SetDefaultsArray(85) = "20"
                SetDefaultsArray(86) = "40"
                SetDefaultsArray(87) = "80"

                SetDefaultsArray(88) = "01"
                SetDefaultsArray(89) = "02"
                SetDefaultsArray(90) = "04"
                SetDefaultsArray(91) = "08"
                SetDefaultsArray(92) = "10"
                SetDefaultsArray(93) = "20"
                SetDefaultsArray(94) = "40"
                SetDefaultsArray(95) = "80"

                SetDefaultsArray(96) = "01"
                SetDefaultsArray(97) = "02"
                SetDefaultsArray(98) = "04"
                SetDefaultsArray(99) = "08"
                SetDefaultsArray(100) = "10"
                SetDefaultsArray(101) = "20"
                SetDefaultsArray(102) = "40"
                SetDefaultsArray(103) = "80"

                SetDefaultsArray(104) = "01"
                SetDefaultsArray(105) = "02"
                SetDefaultsArray(106) = "04"
                SetDefaultsArray(107) = "08"
                SetDefaultsArray(108) = "10"
                SetDefaultsArray(109) = "20"
                SetDefaultsArray(110) = "40"
                SetDefaultsArray(111) = "80"

                ' Indices 112–118 map to 0x70–0x76 and mirror the R03 values for those cells.
                ' Indices 56–79 are left at "FF".
                SetDefaultsArray(112) = "AA"
                SetDefaultsArray(113) = "11"
                SetDefaultsArray(114) = "22"
                SetDefaultsArray(115) = "44"
                SetDefaultsArray(116) = "88"
                SetDefaultsArray(117) = "FF"
                SetDefaultsArray(118) = "03"
        End Select

        ' LoadData receives the array only after every default is written, so it sees the complete
        ' image. GetData calls with False, so this step is skipped during a read.
        If LoadDataToScreen Then LoadData(SetDefaultsArray)

        ' A new array is built on every call. Changes a caller makes to one result do not affect
        ' the next call.
        Return SetDefaultsArray
    End Function
#End Region

End Class
