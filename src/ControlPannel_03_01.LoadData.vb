' Decodes a block of hexadecimal strings into the settings shown on this control. These are
' sixteen scroll positions, a two-bit type for each of four buttons on eight relay-setup panels,
' four relay strings per panel, and two auxiliary outputs' modes, relay bitmasks and NO/NC choice.
' LoadData picks one of two index layouts from the first four strings, and both branches run the
' same decoding steps. The layouts agree on the scroll, auxiliary mask and auxiliary mode
' positions but read button types and relay strings from different indices. The SwitchType fields
' are written here as class state holding each panel's type byte in padded binary form.
Partial Public Class ControlPannel_03_01
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Data needs at least 119 elements, because both layouts read index 118. Every element used as
    ''' a number must parse as hex, since Convert.ToInt16 throws FormatException otherwise. Controls
    ''' already assigned before such a throw keep their new values. The method returns True whenever
    ''' it finishes, so failures surface only as exceptions.
    ''' </summary>
    Public Function LoadData(ByVal Data() As String) As Boolean
        ' The key is the plain concatenation of the first four strings, so "03","30","33","20"
        ' gives "03303320". Any split of those eight characters across the four elements matches
        ' as well.
        Dim Temp As String = (Data(0) & Data(1) & Data(2) & Data(3))
        Dim byTemp As String
        Dim byTempVar As Integer

        ' The key 03303320 selects the layout written with hex indices. Every other key, including
        ' unknown ones, falls to the Case Else layout, so no header is rejected.
        Select Case Temp
            Case "03303320"
                ' Both the index and the value are hex: Convert.ToInt16("20",16) is 32, and the
                ' string at Data(32), e.g. "7F", becomes 127 as the scroll value. Back values come
                ' from 0x20 to 0x27, one per panel.
                hsbCP1Back.Value = Convert.ToInt16(Data(Convert.ToInt16("20", 16)), 16)
                hsbCP2Back.Value = Convert.ToInt16(Data(Convert.ToInt16("21", 16)), 16)
                hsbCP3Back.Value = Convert.ToInt16(Data(Convert.ToInt16("22", 16)), 16)
                hsbCP4Back.Value = Convert.ToInt16(Data(Convert.ToInt16("23", 16)), 16)
                hsbCP5Back.Value = Convert.ToInt16(Data(Convert.ToInt16("24", 16)), 16)
                hsbCP6Back.Value = Convert.ToInt16(Data(Convert.ToInt16("25", 16)), 16)
                hsbCP7Back.Value = Convert.ToInt16(Data(Convert.ToInt16("26", 16)), 16)
                hsbCP8Back.Value = Convert.ToInt16(Data(Convert.ToInt16("27", 16)), 16)

                ' Main positions follow directly at 0x28 to 0x2F, i.e. indices 40 to 47, the same
                ' slots the other layout uses.
                hsbCP1Main.Value = Convert.ToInt16(Data(Convert.ToInt16("28", 16)), 16)
                hsbCP2Main.Value = Convert.ToInt16(Data(Convert.ToInt16("29", 16)), 16)
                hsbCP3Main.Value = Convert.ToInt16(Data(Convert.ToInt16("2A", 16)), 16)
                hsbCP4Main.Value = Convert.ToInt16(Data(Convert.ToInt16("2B", 16)), 16)
                hsbCP5Main.Value = Convert.ToInt16(Data(Convert.ToInt16("2C", 16)), 16)
                hsbCP6Main.Value = Convert.ToInt16(Data(Convert.ToInt16("2D", 16)), 16)
                hsbCP7Main.Value = Convert.ToInt16(Data(Convert.ToInt16("2E", 16)), 16)
                hsbCP8Main.Value = Convert.ToInt16(Data(Convert.ToInt16("2F", 16)), 16)

                ' In this layout the type bytes for the eight panels sit at 0x08 to 0x0F, i.e.
                ' indices 8 to 15. The byte is parsed from hex and rendered in base 2, which drops
                ' leading zeros: "05" gives "101".
                SwitchType1 = Convert.ToString(Convert.ToInt16(Data(Convert.ToInt16("08", 16)), 16), 2)
                ' Left-padding to eight digits fixes the bit positions for the Substring calls
                ' below, so "101" becomes "00000101". The loop only ever adds characters, so it
                ' relies on the byte being 0 to 255, whose binary form has at most eight digits.
                Do While SwitchType1.Length <> 8
                    SwitchType1 = ("0" & SwitchType1)
                Loop
                ' Each button takes two bits, lowest first. For "00000101", Button1 gets
                ' Substring(6,2)="01" (bits 1–0), Button2 gets "01" (bits 3–2), and Button3 and
                ' Button4 get "00". The values are passed on as two-character strings, not
                ' numbers.
                ControlPlate_RelaySetup1.Type_Button1 = SwitchType1.Substring(6, 2)
                ControlPlate_RelaySetup1.Type_Button2 = SwitchType1.Substring(4, 2)
                ControlPlate_RelaySetup1.Type_Button3 = SwitchType1.Substring(2, 2)
                ControlPlate_RelaySetup1.Type_Button4 = SwitchType1.Substring(0, 2)

                ' Panels 2 to 8 repeat the same parse, pad and split, each on the next type byte.
                SwitchType2 = Convert.ToString(Convert.ToInt16(Data(Convert.ToInt16("09", 16)), 16), 2)
                Do While SwitchType2.Length <> 8
                    SwitchType2 = ("0" & SwitchType2)
                Loop
                ControlPlate_RelaySetup2.Type_Button1 = SwitchType2.Substring(6, 2)
                ControlPlate_RelaySetup2.Type_Button2 = SwitchType2.Substring(4, 2)
                ControlPlate_RelaySetup2.Type_Button3 = SwitchType2.Substring(2, 2)
                ControlPlate_RelaySetup2.Type_Button4 = SwitchType2.Substring(0, 2)

                ' Panel 3 reads index 0x0A (10), and the hex indices continue to 0x0F (15) for
                ' panel 8.
                SwitchType3 = Convert.ToString(Convert.ToInt16(Data(Convert.ToInt16("0A", 16)), 16), 2)
                Do While SwitchType3.Length <> 8
                    SwitchType3 = ("0" & SwitchType3)
                Loop
                ControlPlate_RelaySetup3.Type_Button1 = SwitchType3.Substring(6, 2)
                ControlPlate_RelaySetup3.Type_Button2 = SwitchType3.Substring(4, 2)
                ControlPlate_RelaySetup3.Type_Button3 = SwitchType3.Substring(2, 2)
                ControlPlate_RelaySetup3.Type_Button4 = SwitchType3.Substring(0, 2)

                SwitchType4 = Convert.ToString(Convert.ToInt16(Data(Convert.ToInt16("0B", 16)), 16), 2)
                Do While SwitchType4.Length <> 8
                    SwitchType4 = ("0" & SwitchType4)
                Loop
                ControlPlate_RelaySetup4.Type_Button1 = SwitchType4.Substring(6, 2)
                ControlPlate_RelaySetup4.Type_Button2 = SwitchType4.Substring(4, 2)
                ControlPlate_RelaySetup4.Type_Button3 = SwitchType4.Substring(2, 2)
                ControlPlate_RelaySetup4.Type_Button4 = SwitchType4.Substring(0, 2)

                SwitchType5 = Convert.ToString(Convert.ToInt16(Data(Convert.ToInt16("0C", 16)), 16), 2)
                Do While SwitchType5.Length <> 8
                    SwitchType5 = ("0" & SwitchType5)
                Loop
                ControlPlate_RelaySetup5.Type_Button1 = SwitchType5.Substring(6, 2)
                ControlPlate_RelaySetup5.Type_Button2 = SwitchType5.Substring(4, 2)
                ControlPlate_RelaySetup5.Type_Button3 = SwitchType5.Substring(2, 2)
                ControlPlate_RelaySetup5.Type_Button4 = SwitchType5.Substring(0, 2)

                SwitchType6 = Convert.ToString(Convert.ToInt16(Data(Convert.ToInt16("0D", 16)), 16), 2)
                Do While SwitchType6.Length <> 8
                    SwitchType6 = ("0" & SwitchType6)
                Loop
                ControlPlate_RelaySetup6.Type_Button1 = SwitchType6.Substring(6, 2)
                ControlPlate_RelaySetup6.Type_Button2 = SwitchType6.Substring(4, 2)
                ControlPlate_RelaySetup6.Type_Button3 = SwitchType6.Substring(2, 2)
                ControlPlate_RelaySetup6.Type_Button4 = SwitchType6.Substring(0, 2)

                SwitchType7 = Convert.ToString(Convert.ToInt16(Data(Convert.ToInt16("0E", 16)), 16), 2)
                Do While SwitchType7.Length <> 8
                    SwitchType7 = ("0" & SwitchType7)
                Loop
                ControlPlate_RelaySetup7.Type_Button1 = SwitchType7.Substring(6, 2)
                ControlPlate_RelaySetup7.Type_Button2 = SwitchType7.Substring(4, 2)
                ControlPlate_RelaySetup7.Type_Button3 = SwitchType7.Substring(2, 2)
                ControlPlate_RelaySetup7.Type_Button4 = SwitchType7.Substring(0, 2)

                SwitchType8 = Convert.ToString(Convert.ToInt16(Data(Convert.ToInt16("0F", 16)), 16), 2)
                Do While SwitchType8.Length <> 8
                    SwitchType8 = ("0" & SwitchType8)
                Loop
                ControlPlate_RelaySetup8.Type_Button1 = SwitchType8.Substring(6, 2)
                ControlPlate_RelaySetup8.Type_Button2 = SwitchType8.Substring(4, 2)
                ControlPlate_RelaySetup8.Type_Button3 = SwitchType8.Substring(2, 2)
                ControlPlate_RelaySetup8.Type_Button4 = SwitchType8.Substring(0, 2)

                ' Index 0x75 (117) packs the two auxiliary outputs' modes: bits 1–0 for Aux1 and
                ' bits 3–2 for Aux2, decoded after the same eight-digit padding.
                SwitchTypeVirtual = Convert.ToString(Convert.ToInt16(Data(Convert.ToInt16("75", 16)), 16), 2)
                Do While SwitchTypeVirtual.Length <> 8
                    SwitchTypeVirtual = ("0" & SwitchTypeVirtual)
                Loop
                byTemp = SwitchTypeVirtual.Substring(6, 2)
                ' Each two-bit code picks one mode: 00 Off, 01 On, 10 Tog, 11 Fol. The Else case
                ' also picks Tog.
                Select Case byTemp
                    Case "00"
                        Aux1_Off.Checked = True
                    Case "01"
                        Aux1_On.Checked = True
                    Case "10"
                        Aux1_Tog.Checked = True
                    Case "11"
                        Aux1_Fol.Checked = True
                    Case Else
                        Aux1_Tog.Checked = True
                End Select
                ' Index 0x76 (118) is read twice: here as binary to test one bit, and again
                ' further down as raw hex text.
                byTemp = Convert.ToString(Convert.ToInt16(Data(Convert.ToInt16("76", 16)), 16), 2)
                Do While byTemp.Length <> 8
                    byTemp = ("0" & byTemp)
                Loop
                ' Position 3 of the eight-digit string is bit 4 (value 16). For example, "10"
                ' parses to 16, which gives "00010000" and sets Master. A clear bit leaves
                ' Aux1_Master as it was, since nothing here sets it False.
                If byTemp.Substring(3, 1) = "1" Then
                    Aux1_Master.Checked = True
                End If

                ' Aux2's mode comes from bits 3–2 of the same byte. For example, "06" at 0x75 is
                ' "00000110", giving Aux1 "10" (Tog) and Aux2 "01" (On).
                byTemp = SwitchTypeVirtual.Substring(4, 2)
                Select Case byTemp
                    Case "00"
                        Aux2_Off.Checked = True
                    Case "01"
                        Aux2_On.Checked = True
                    Case "10"
                        Aux2_Tog.Checked = True
                    Case "11"
                        Aux2_Fol.Checked = True
                    Case Else
                        Aux2_Tog.Checked = True
                End Select

                ' Relay strings are copied as they are, without parsing, four per panel in order.
                ' This layout takes them from 0x30 to 0x4F (48 to 79), the range where the other
                ' layout keeps its type bytes at 48 to 55.
                ControlPlate_RelaySetup1.Relays_Button1 = Data(Convert.ToInt16("30", 16))
                ControlPlate_RelaySetup1.Relays_Button2 = Data(Convert.ToInt16("31", 16))
                ControlPlate_RelaySetup1.Relays_Button3 = Data(Convert.ToInt16("32", 16))
                ControlPlate_RelaySetup1.Relays_Button4 = Data(Convert.ToInt16("33", 16))

                ControlPlate_RelaySetup2.Relays_Button1 = Data(Convert.ToInt16("34", 16))
                ControlPlate_RelaySetup2.Relays_Button2 = Data(Convert.ToInt16("35", 16))
                ControlPlate_RelaySetup2.Relays_Button3 = Data(Convert.ToInt16("36", 16))
                ControlPlate_RelaySetup2.Relays_Button4 = Data(Convert.ToInt16("37", 16))

                ControlPlate_RelaySetup3.Relays_Button1 = Data(Convert.ToInt16("38", 16))
                ControlPlate_RelaySetup3.Relays_Button2 = Data(Convert.ToInt16("39", 16))
                ControlPlate_RelaySetup3.Relays_Button3 = Data(Convert.ToInt16("3A", 16))
                ControlPlate_RelaySetup3.Relays_Button4 = Data(Convert.ToInt16("3B", 16))

                ControlPlate_RelaySetup4.Relays_Button1 = Data(Convert.ToInt16("3C", 16))
                ControlPlate_RelaySetup4.Relays_Button2 = Data(Convert.ToInt16("3D", 16))
                ControlPlate_RelaySetup4.Relays_Button3 = Data(Convert.ToInt16("3E", 16))
                ControlPlate_RelaySetup4.Relays_Button4 = Data(Convert.ToInt16("3F", 16))

                ControlPlate_RelaySetup5.Relays_Button1 = Data(Convert.ToInt16("40", 16))
                ControlPlate_RelaySetup5.Relays_Button2 = Data(Convert.ToInt16("41", 16))
                ControlPlate_RelaySetup5.Relays_Button3 = Data(Convert.ToInt16("42", 16))
                ControlPlate_RelaySetup5.Relays_Button4 = Data(Convert.ToInt16("43", 16))

                ControlPlate_RelaySetup6.Relays_Button1 = Data(Convert.ToInt16("44", 16))
                ControlPlate_RelaySetup6.Relays_Button2 = Data(Convert.ToInt16("45", 16))
                ControlPlate_RelaySetup6.Relays_Button3 = Data(Convert.ToInt16("46", 16))
                ControlPlate_RelaySetup6.Relays_Button4 = Data(Convert.ToInt16("47", 16))

                ControlPlate_RelaySetup7.Relays_Button1 = Data(Convert.ToInt16("48", 16))
                ControlPlate_RelaySetup7.Relays_Button2 = Data(Convert.ToInt16("49", 16))
                ControlPlate_RelaySetup7.Relays_Button3 = Data(Convert.ToInt16("4A", 16))
                ControlPlate_RelaySetup7.Relays_Button4 = Data(Convert.ToInt16("4B", 16))

                ControlPlate_RelaySetup8.Relays_Button1 = Data(Convert.ToInt16("4C", 16))
                ControlPlate_RelaySetup8.Relays_Button2 = Data(Convert.ToInt16("4D", 16))
                ControlPlate_RelaySetup8.Relays_Button3 = Data(Convert.ToInt16("4E", 16))
                ControlPlate_RelaySetup8.Relays_Button4 = Data(Convert.ToInt16("4F", 16))

                ' Index 0x71 (113) is Aux1's relay bitmask. The chain peels off powers of two from
                ' 128 down to 1, checking each relay whose bit is set and unchecking the rest. For
                ' example, 0xA5 = 165 sets R8 (37 left), R6 (5 left), R3 (1 left) and R1, and
                ' clears R7, R5, R4 and R2.
                byTempVar = Convert.ToInt16(Data(Convert.ToInt16("71", 16)), 16)
                ' The order matters: each test assumes every higher bit has already been
                ' subtracted, so the value is below twice the next threshold. The chain expects a
                ' value from 0 to 255.
                If byTempVar > 127 Then
                    byTempVar = byTempVar - 128
                    Aux1_R8.Checked = True
                Else
                    Aux1_R8.Checked = False
                End If
                If byTempVar > 63 Then
                    byTempVar = byTempVar - 64
                    Aux1_R7.Checked = True
                Else
                    Aux1_R7.Checked = False
                End If
                If byTempVar > 31 Then
                    byTempVar = byTempVar - 32
                    Aux1_R6.Checked = True
                Else
                    Aux1_R6.Checked = False
                End If
                If byTempVar > 15 Then
                    byTempVar = byTempVar - 16
                    Aux1_R5.Checked = True
                Else
                    Aux1_R5.Checked = False
                End If
                If byTempVar > 7 Then
                    byTempVar = byTempVar - 8
                    Aux1_R4.Checked = True
                Else
                    Aux1_R4.Checked = False
                End If
                If byTempVar > 3 Then
                    byTempVar = byTempVar - 4
                    Aux1_R3.Checked = True
                Else
                    Aux1_R3.Checked = False
                End If
                If byTempVar > 1 Then
                    byTempVar = byTempVar - 2
                    Aux1_R2.Checked = True
                Else
                    Aux1_R2.Checked = False
                End If
                ' For any input from 0 to 255, byTempVar ends at 0 after this step, and the
                ' leftover is not used.
                If byTempVar > 0 Then
                    byTempVar = byTempVar - 1
                    Aux1_R1.Checked = True
                Else
                    Aux1_R1.Checked = False
                End If

                ' Index 0x72 (114) holds Aux2's relay mask, decoded the same way into Aux2_R1 to
                ' Aux2_R8. Unlike the mode and Master flags, every relay checkbox is set
                ' explicitly either way, so the result does not depend on earlier state.
                byTempVar = Convert.ToInt16(Data(Convert.ToInt16("72", 16)), 16)
                If byTempVar > 127 Then
                    byTempVar = byTempVar - 128
                    Aux2_R8.Checked = True
                Else
                    Aux2_R8.Checked = False
                End If
                If byTempVar > 63 Then
                    byTempVar = byTempVar - 64
                    Aux2_R7.Checked = True
                Else
                    Aux2_R7.Checked = False
                End If
                If byTempVar > 31 Then
                    byTempVar = byTempVar - 32
                    Aux2_R6.Checked = True
                Else
                    Aux2_R6.Checked = False
                End If
                If byTempVar > 15 Then
                    byTempVar = byTempVar - 16
                    Aux2_R5.Checked = True
                Else
                    Aux2_R5.Checked = False
                End If
                If byTempVar > 7 Then
                    byTempVar = byTempVar - 8
                    Aux2_R4.Checked = True
                Else
                    Aux2_R4.Checked = False
                End If
                If byTempVar > 3 Then
                    byTempVar = byTempVar - 4
                    Aux2_R3.Checked = True
                Else
                    Aux2_R3.Checked = False
                End If
                If byTempVar > 1 Then
                    byTempVar = byTempVar - 2
                    Aux2_R2.Checked = True
                Else
                    Aux2_R2.Checked = False
                End If
                If byTempVar > 0 Then
                    byTempVar = byTempVar - 1
                    Aux2_R1.Checked = True
                Else
                    Aux2_R1.Checked = False
                End If

                ' Here the raw hex text of 0x76 is used instead of its numeric value. The first
                ' character is the high hex digit and the second is the low hex digit.
                Dim Temp1 As String = Data(Convert.ToInt16("76", 16))
                ' A single-character string such as "3" is padded to "03" so that both Substring
                ' calls below are in range. Longer strings are not trimmed, so only their first
                ' two characters are examined.
                If Temp1.Length < 2 Then
                    Temp1 = "0" & Temp1
                End If
                ' A high digit of "1" (values 0x10 to 0x1F) sets Master, which overlaps the
                ' earlier bit-4 test: 0x30 passes that one but not this one. As before, nothing
                ' clears the flag.
                If Temp1.Substring(0, 1) = "1" Then
                    Aux1_Master.Checked = True
                End If

                Temp1 = Temp1.Substring(1, 1)
                ' The low hex digit chooses the NO/NC pair, with value 1 meaning Aux1 NO and value
                ' 2 meaning Aux2 NO. So "0" gives both NC, "1" Aux1 NO, "2" Aux2 NO and "3" both
                ' NO. For example, "12" sets Master and gives Aux1 NC and Aux2 NO.
                Select Case Temp1
                    Case "0"
                        Aux1_NC.Checked = True
                        Aux2_NC.Checked = True
                    Case "1"
                        Aux1_NO.Checked = True
                        Aux2_NC.Checked = True
                    Case "2"
                        Aux1_NC.Checked = True
                        Aux2_NO.Checked = True
                    Case "3"
                        Aux1_NO.Checked = True
                        Aux2_NO.Checked = True
                    ' Any other low digit, such as "4" or "F", sets both to NO, so digits beyond 3
                    ' are not decoded as further bits.
                    Case Else
                        Aux1_NO.Checked = True
                        Aux2_NO.Checked = True
                End Select

            ' The fallback layout uses decimal indices. Its scroll, auxiliary mode, auxiliary mask
            ' and NO/NC positions equal those of the 03303320 layout (32–47, 117, 113, 114, 118).
            ' Its type bytes move to 48–55 and its relay strings to 80–111.
            Case Else
                ' This uses the same hex parse as above: "40" at Data(32) gives 64 for the first
                ' Back position.
                hsbCP1Back.Value = Convert.ToInt16(Data(32), 16)
                hsbCP2Back.Value = Convert.ToInt16(Data(33), 16)
                hsbCP3Back.Value = Convert.ToInt16(Data(34), 16)
                hsbCP4Back.Value = Convert.ToInt16(Data(35), 16)
                hsbCP5Back.Value = Convert.ToInt16(Data(36), 16)
                hsbCP6Back.Value = Convert.ToInt16(Data(37), 16)
                hsbCP7Back.Value = Convert.ToInt16(Data(38), 16)
                hsbCP8Back.Value = Convert.ToInt16(Data(39), 16)

                hsbCP1Main.Value = Convert.ToInt16(Data(40), 16)
                hsbCP2Main.Value = Convert.ToInt16(Data(41), 16)
                hsbCP3Main.Value = Convert.ToInt16(Data(42), 16)
                hsbCP4Main.Value = Convert.ToInt16(Data(43), 16)
                hsbCP5Main.Value = Convert.ToInt16(Data(44), 16)
                hsbCP6Main.Value = Convert.ToInt16(Data(45), 16)
                hsbCP7Main.Value = Convert.ToInt16(Data(46), 16)
                hsbCP8Main.Value = Convert.ToInt16(Data(47), 16)

                ' Type bytes for panels 1 to 8 sit at 48 to 55 here, split into two-bit button
                ' types exactly as in the other layout.
                SwitchType1 = Convert.ToString(Convert.ToInt16(Data(48), 16), 2)
                Do While SwitchType1.Length <> 8
                    SwitchType1 = ("0" & SwitchType1)
                Loop
                ControlPlate_RelaySetup1.Type_Button1 = SwitchType1.Substring(6, 2)
                ControlPlate_RelaySetup1.Type_Button2 = SwitchType1.Substring(4, 2)
                ControlPlate_RelaySetup1.Type_Button3 = SwitchType1.Substring(2, 2)
                ControlPlate_RelaySetup1.Type_Button4 = SwitchType1.Substring(0, 2)

                SwitchType2 = Convert.ToString(Convert.ToInt16(Data(49), 16), 2)
                Do While SwitchType2.Length <> 8
                    SwitchType2 = ("0" & SwitchType2)
                Loop
                ControlPlate_RelaySetup2.Type_Button1 = SwitchType2.Substring(6, 2)
                ControlPlate_RelaySetup2.Type_Button2 = SwitchType2.Substring(4, 2)
                ControlPlate_RelaySetup2.Type_Button3 = SwitchType2.Substring(2, 2)
                ControlPlate_RelaySetup2.Type_Button4 = SwitchType2.Substring(0, 2)

                SwitchType3 = Convert.ToString(Convert.ToInt16(Data(50), 16), 2)
                Do While SwitchType3.Length <> 8
                    SwitchType3 = ("0" & SwitchType3)
                Loop
                ControlPlate_RelaySetup3.Type_Button1 = SwitchType3.Substring(6, 2)
                ControlPlate_RelaySetup3.Type_Button2 = SwitchType3.Substring(4, 2)
                ControlPlate_RelaySetup3.Type_Button3 = SwitchType3.Substring(2, 2)
                ControlPlate_RelaySetup3.Type_Button4 = SwitchType3.Substring(0, 2)

                SwitchType4 = Convert.ToString(Convert.ToInt16(Data(51), 16), 2)
                Do While SwitchType4.Length <> 8
                    SwitchType4 = ("0" & SwitchType4)
                Loop
                ControlPlate_RelaySetup4.Type_Button1 = SwitchType4.Substring(6, 2)
                ControlPlate_RelaySetup4.Type_Button2 = SwitchType4.Substring(4, 2)
                ControlPlate_RelaySetup4.Type_Button3 = SwitchType4.Substring(2, 2)
                ControlPlate_RelaySetup4.Type_Button4 = SwitchType4.Substring(0, 2)

                SwitchType5 = Convert.ToString(Convert.ToInt16(Data(52), 16), 2)
                Do While SwitchType5.Length <> 8
                    SwitchType5 = ("0" & SwitchType5)
                Loop
                ControlPlate_RelaySetup5.Type_Button1 = SwitchType5.Substring(6, 2)
                ControlPlate_RelaySetup5.Type_Button2 = SwitchType5.Substring(4, 2)
                ControlPlate_RelaySetup5.Type_Button3 = SwitchType5.Substring(2, 2)
                ControlPlate_RelaySetup5.Type_Button4 = SwitchType5.Substring(0, 2)

                SwitchType6 = Convert.ToString(Convert.ToInt16(Data(53), 16), 2)
                Do While SwitchType6.Length <> 8
                    SwitchType6 = ("0" & SwitchType6)
                Loop
                ControlPlate_RelaySetup6.Type_Button1 = SwitchType6.Substring(6, 2)
                ControlPlate_RelaySetup6.Type_Button2 = SwitchType6.Substring(4, 2)
                ControlPlate_RelaySetup6.Type_Button3 = SwitchType6.Substring(2, 2)
                ControlPlate_RelaySetup6.Type_Button4 = SwitchType6.Substring(0, 2)

                SwitchType7 = Convert.ToString(Convert.ToInt16(Data(54), 16), 2)
                Do While SwitchType7.Length <> 8
                    SwitchType7 = ("0" & SwitchType7)
                Loop
                ControlPlate_RelaySetup7.Type_Button1 = SwitchType7.Substring(6, 2)
                ControlPlate_RelaySetup7.Type_Button2 = SwitchType7.Substring(4, 2)
                ControlPlate_RelaySetup7.Type_Button3 = SwitchType7.Substring(2, 2)
                ControlPlate_RelaySetup7.Type_Button4 = SwitchType7.Substring(0, 2)

                SwitchType8 = Convert.ToString(Convert.ToInt16(Data(55), 16), 2)
                Do While SwitchType8.Length <> 8
                    SwitchType8 = ("0" & SwitchType8)
                Loop
                ControlPlate_RelaySetup8.Type_Button1 = SwitchType8.Substring(6, 2)
                ControlPlate_RelaySetup8.Type_Button2 = SwitchType8.Substring(4, 2)
                ControlPlate_RelaySetup8.Type_Button3 = SwitchType8.Substring(2, 2)
                ControlPlate_RelaySetup8.Type_Button4 = SwitchType8.Substring(0, 2)

                ' Index 117 packs both auxiliary modes as 0x75 does above: bits 1–0 for Aux1 and
                ' bits 3–2 for Aux2.
                SwitchTypeVirtual = Convert.ToString(Convert.ToInt16(Data(117), 16), 2)
                Do While SwitchTypeVirtual.Length <> 8
                    SwitchTypeVirtual = ("0" & SwitchTypeVirtual)
                Loop
                ' Aux1's code is taken before the Master test reuses byTemp. Aux2's code is read
                ' afterwards from SwitchTypeVirtual, which still holds the padded byte.
                byTemp = SwitchTypeVirtual.Substring(6, 2)


                Select Case byTemp
                    Case "00"
                        Aux1_Off.Checked = True
                    Case "01"
                        Aux1_On.Checked = True
                    Case "10"
                        Aux1_Tog.Checked = True
                    Case "11"
                        Aux1_Fol.Checked = True
                    Case Else
                        Aux1_Tog.Checked = True
                End Select
                ' byTemp is reused here for the binary form of index 118. Master is set only when
                ' bit 4 (value 16) is 1 and is otherwise left unchanged.
                byTemp = Convert.ToString(Convert.ToInt16(Data(118), 16), 2)
                Do While byTemp.Length <> 8
                    byTemp = ("0" & byTemp)
                Loop
                If byTemp.Substring(3, 1) = "1" Then
                    Aux1_Master.Checked = True
                End If

                byTemp = SwitchTypeVirtual.Substring(4, 2)
                Select Case byTemp
                    Case "00"
                        Aux2_Off.Checked = True
                    Case "01"
                        Aux2_On.Checked = True
                    Case "10"
                        Aux2_Tog.Checked = True
                    Case "11"
                        Aux2_Fol.Checked = True
                    Case Else
                        Aux2_Tog.Checked = True
                End Select

                ' Relay strings for the eight panels take indices 80 to 111, four consecutive
                ' entries per panel, stored as raw text.
                ControlPlate_RelaySetup1.Relays_Button1 = Data(80)
                ControlPlate_RelaySetup1.Relays_Button2 = Data(81)
                ControlPlate_RelaySetup1.Relays_Button3 = Data(82)
                ControlPlate_RelaySetup1.Relays_Button4 = Data(83)

                ControlPlate_RelaySetup2.Relays_Button1 = Data(84)
                ControlPlate_RelaySetup2.Relays_Button2 = Data(85)
                ControlPlate_RelaySetup2.Relays_Button3 = Data(86)
                ControlPlate_RelaySetup2.Relays_Button4 = Data(87)

                ControlPlate_RelaySetup3.Relays_Button1 = Data(88)
                ControlPlate_RelaySetup3.Relays_Button2 = Data(89)
                ControlPlate_RelaySetup3.Relays_Button3 = Data(90)
                ControlPlate_RelaySetup3.Relays_Button4 = Data(91)

                ControlPlate_RelaySetup4.Relays_Button1 = Data(92)
                ControlPlate_RelaySetup4.Relays_Button2 = Data(93)
                ControlPlate_RelaySetup4.Relays_Button3 = Data(94)
                ControlPlate_RelaySetup4.Relays_Button4 = Data(95)

                ControlPlate_RelaySetup5.Relays_Button1 = Data(96)
                ControlPlate_RelaySetup5.Relays_Button2 = Data(97)
                ControlPlate_RelaySetup5.Relays_Button3 = Data(98)
                ControlPlate_RelaySetup5.Relays_Button4 = Data(99)

                ControlPlate_RelaySetup6.Relays_Button1 = Data(100)
                ControlPlate_RelaySetup6.Relays_Button2 = Data(101)
                ControlPlate_RelaySetup6.Relays_Button3 = Data(102)
                ControlPlate_RelaySetup6.Relays_Button4 = Data(103)

                ControlPlate_RelaySetup7.Relays_Button1 = Data(104)
                ControlPlate_RelaySetup7.Relays_Button2 = Data(105)
                ControlPlate_RelaySetup7.Relays_Button3 = Data(106)
                ControlPlate_RelaySetup7.Relays_Button4 = Data(107)

                ControlPlate_RelaySetup8.Relays_Button1 = Data(108)
                ControlPlate_RelaySetup8.Relays_Button2 = Data(109)
                ControlPlate_RelaySetup8.Relays_Button3 = Data(110)
                ControlPlate_RelaySetup8.Relays_Button4 = Data(111)

                ' Aux1's mask at index 113 is peeled into R8 down to R1 exactly as before. For
                ' example, "03" is 3, which clears R8 to R3 and checks R2 and R1.
                byTempVar = Convert.ToInt16(Data(113), 16)
                If byTempVar > 127 Then
                    byTempVar = byTempVar - 128
                    Aux1_R8.Checked = True
                Else
                    Aux1_R8.Checked = False
                End If
                If byTempVar > 63 Then
                    byTempVar = byTempVar - 64
                    Aux1_R7.Checked = True
                Else
                    Aux1_R7.Checked = False
                End If
                If byTempVar > 31 Then
                    byTempVar = byTempVar - 32
                    Aux1_R6.Checked = True
                Else
                    Aux1_R6.Checked = False
                End If
                If byTempVar > 15 Then
                    byTempVar = byTempVar - 16
                    Aux1_R5.Checked = True
                Else
                    Aux1_R5.Checked = False
                End If
                If byTempVar > 7 Then
                    byTempVar = byTempVar - 8
                    Aux1_R4.Checked = True
                Else
                    Aux1_R4.Checked = False
                End If
                If byTempVar > 3 Then
                    byTempVar = byTempVar - 4
                    Aux1_R3.Checked = True
                Else
                    Aux1_R3.Checked = False
                End If
                If byTempVar > 1 Then
                    byTempVar = byTempVar - 2
                    Aux1_R2.Checked = True
                Else
                    Aux1_R2.Checked = False
                End If
                If byTempVar > 0 Then
                    byTempVar = byTempVar - 1
                    Aux1_R1.Checked = True
                Else
                    Aux1_R1.Checked = False
                End If

                ' Aux2's mask at index 114 follows the same chain. For example, "80" is 128, which
                ' checks only Aux2_R8 and leaves 0 for every lower test.
                byTempVar = Convert.ToInt16(Data(114), 16)
                If byTempVar > 127 Then
                    byTempVar = byTempVar - 128
                    Aux2_R8.Checked = True
                Else
                    Aux2_R8.Checked = False
                End If
                If byTempVar > 63 Then
                    byTempVar = byTempVar - 64
                    Aux2_R7.Checked = True
                Else
                    Aux2_R7.Checked = False
                End If
                If byTempVar > 31 Then
                    byTempVar = byTempVar - 32
                    Aux2_R6.Checked = True
                Else
                    Aux2_R6.Checked = False
                End If
                If byTempVar > 15 Then
                    byTempVar = byTempVar - 16
                    Aux2_R5.Checked = True
                Else
                    Aux2_R5.Checked = False
                End If
                If byTempVar > 7 Then
                    byTempVar = byTempVar - 8
                    Aux2_R4.Checked = True
                Else
                    Aux2_R4.Checked = False
                End If
                If byTempVar > 3 Then
                    byTempVar = byTempVar - 4
                    Aux2_R3.Checked = True
                Else
                    Aux2_R3.Checked = False
                End If
                If byTempVar > 1 Then
                    byTempVar = byTempVar - 2
                    Aux2_R2.Checked = True
                Else
                    Aux2_R2.Checked = False
                End If
                If byTempVar > 0 Then
                    byTempVar = byTempVar - 1
                    Aux2_R1.Checked = True
                Else
                    Aux2_R1.Checked = False
                End If

                ' Index 118 is read again as text for the high-digit Master test and the low-digit
                ' NO/NC choice, with the same one-character padding.
                Dim Temp1 As String = Data(118)
                If Temp1.Length < 2 Then
                    Temp1 = "0" & Temp1
                End If
                If Temp1.Substring(0, 1) = "1" Then
                    Aux1_Master.Checked = True
                End If

                Temp1 = Temp1.Substring(1, 1)
                ' The low-digit mapping matches the other layout: 0 gives both NC, 1 Aux1 NO, 2
                ' Aux2 NO, and 3 or any other digit both NO.
                Select Case Temp1
                    Case "0"
                        Aux1_NC.Checked = True
                        Aux2_NC.Checked = True
                    Case "1"
                        Aux1_NO.Checked = True
                        Aux2_NC.Checked = True
                    Case "2"
                        Aux1_NC.Checked = True
                        Aux2_NO.Checked = True
                    Case "3"
                        Aux1_NO.Checked = True
                        Aux2_NO.Checked = True
                    Case Else
                        Aux1_NO.Checked = True
                        Aux2_NO.Checked = True
                End Select
        End Select

        ' True is returned for both layouts, so callers cannot tell from the result which layout
        ' was applied.
        Return True
    End Function

End Class
