Partial Module Mod_MMB02_Main

    ''' <summary>
    ''' Applies one part of the device's visible-parameters report to frmMain. Field 4 of the
    ''' comma-separated report picks the part, and the fields after it hold bitmasks whose bits show
    ''' or hide the matching controls and labels. Only controls whose bit is tested are touched;
    ''' every other control keeps the visibility it already had. The screen therefore reflects the
    ''' last report received for each field, never a reset state, and hiding something needs an
    ''' explicit zero bit.
    ''' </summary>
    Public Sub ProcesarTramaParametrosVisibles_MMB02(ByVal tramaIn As String)

        ' Any failure below, from a missing field to a value that will not convert, ends the whole
        ' update and drops to the message box. Controls changed before the failing step stay
        ' changed and later ones are untouched, so a bad report can leave the screen partly
        ' updated.
        Try

            ' An empty report is ignored silently, with no message. A Nothing report gets past no
            ' check: reading Length throws NullReferenceException, which the Catch turns into the
            ' error message.
            If tramaIn.Length = 0 Then Exit Sub
            ' parte is a Byte, so the Select below compares small numbers. Its starting zero never
            ' reaches the Select: the assignment from field 4 either succeeds or throws into the
            ' Catch. A report with a bad part number therefore cannot fall through into part 0.
            Dim parte As Byte = 0
            ' Splitting on commas means no field can itself contain a comma. An extra or missing
            ' comma shifts every later field by one index, and each block then reads another
            ' field's mask without any error. Two commas in a row give an empty element, which is
            ' why every block checks Length before converting.
            Dim trozos As String() = tramaIn.Split(","c)
            ' Field 4 is the part number. A report with fewer than five fields raises
            ' IndexOutOfRangeException here. Text that is not a number, or a number outside 0 to
            ' 255, makes CByte throw. Both cases end in the error message with nothing on the form
            ' changed yet.
            parte = CByte(trozos(4))

            ' Every control set below belongs to frmMain. Windows Forms requires control
            ' properties to be changed on the thread that owns the form, so this must run on that
            ' thread.
            With frmMain
                ' The part is compared as a number, so "4" and "04" both select part 4. A valid
                ' byte from 5 to 255 matches no Case, so the report is dropped with no change and
                ' no message. Each part reads its own fixed set of field indices. Indices a part
                ' does not read are skipped, but they must still be present so that later fields
                ' keep their positions.
                Select Case parte
                    ' Part 0 reads up to field 36, so its report needs at least 37 comma-separated
                    ' fields. With fewer fields, the first missing index throws after the blocks
                    ' before it have already been applied. Fields 6, 10, 13 to 15, 17 to 19, 21 to
                    ' 23 and 25 to 27 are not read in this part.
                    Case 0
                        'Dispositivos
                        If trozos(5).Length > 0 Then
                            ' Each mask variable is declared inside its own If block, so its scope
                            ' ends at End If and the next block can declare the same name again.
                            ' Moving a declaration out of its block would clash with the next one.
                            Dim bits As String
                            ' The field is read as a decimal integer, written in base 2 with the
                            ' most significant digit first, then padded with zeros on the left to
                            ' 8 characters. For example, "37" gives "100101", padded to
                            ' "00100101"; counting from the left starting at 0, characters 2, 5
                            ' and 7 are "1". A field of "0" gives "00000000" and hides every
                            ' control the block tests, while "255" shows them all. PadLeft never
                            ' shortens, so a value above 255 gives 9 or more characters ("256"
                            ' gives "100000000") and each position then points at a different bit.
                            ' A negative value gives 32 characters.
                            bits = Convert.ToString(CInt(trozos(5)), 2).PadLeft(8, "0"c)
                            ' Each test compares one character of the mask with "0". Any other
                            ' result counts as set and shows the controls. Both branches set every
                            ' control of a group to the same value, so a group is never left half
                            ' shown.
                            If CharAt(bits, 7) = "0" Then
                                ' Position 7 is the lowest bit and is worth 1. Every even value of
                                ' field 5, such as 0, 2 or 36, lands in this branch and hides all
                                ' eight device boxes at once. Every odd value shows them.
                                .chkmmbDispositivosRadio.Visible = False
                                .chkmmbDispositivosGSM1.Visible = False
                                .chkmmbDispositivosAIS.Visible = False
                                .chkmmbDispositivosGPS.Visible = False
                                .chkmmbDispositivosDGPS.Visible = False
                                ' chkmmbDispositivosMETEO is the only one of these eight boxes
                                ' that part 1 also switches, from its field 12. Once both parts
                                ' have arrived, this box can differ from the other seven.
                                .chkmmbDispositivosMETEO.Visible = False
                                .chkmmbDispositivosGSM2.Visible = False
                                .chkmmbDispositivosLAN.Visible = False
                            Else
                                ' All eight device check boxes share this one bit, so this field
                                ' gives no per-device choice. Position 6 is the only other
                                ' position of field 5 read in this part.
                                .chkmmbDispositivosRadio.Visible = True
                                ' In Windows Forms, setting Visible to True only makes a control
                                ' appear if its container is visible as well. Reading Visible back
                                ' returns False until then, so the Visible property is not a
                                ' reliable record of what the last report asked for.
                                .chkmmbDispositivosGSM1.Visible = True
                                .chkmmbDispositivosAIS.Visible = True
                                .chkmmbDispositivosGPS.Visible = True
                                .chkmmbDispositivosDGPS.Visible = True
                                .chkmmbDispositivosMETEO.Visible = True
                                .chkmmbDispositivosGSM2.Visible = True
                                .chkmmbDispositivosLAN.Visible = True
                            End If

                            ' The text box and its label always switch together, so neither is
                            ' shown without the other. The same pairing holds in the blocks below,
                            ' where unit labels such as the seconds or minutes captions follow the
                            ' same bit as their field.
                            If CharAt(bits, 6) = "0" Then
                                ' Position 6 is worth 2. Field 5 = 2 gives "00000010": position 7
                                ' is "0", so the device boxes were just hidden, and position 6 is
                                ' "1", so the ID text box and its label are shown. A value of 3
                                ' shows both groups, and 1 shows only the device boxes.
                                .txtmmbIDFaro.Visible = False
                                .lblmmbIDFaro.Visible = False
                            Else
                                .txtmmbIDFaro.Visible = True
                                .lblmmbIDFaro.Visible = True
                            End If
                        End If

                        'Red
                        If trozos(7).Length > 0 Then
                            ' Field 7 of part 0 uses all eight positions, from 7 down to 0, each
                            ' for a different setting. Adding a setting here means reusing a
                            ' position of another field.
                            Dim bits As String
                            ' Field 7 = 255 gives "11111111" and shows all eight pairs below. A
                            ' value of 128 gives "10000000" and leaves only the reset group
                            ' visible, because position 0 is the highest bit and is worth 128. A
                            ' value of 254 hides only the first pair.
                            bits = Convert.ToString(CInt(trozos(7)), 2).PadLeft(8, "0"c)
                            ' Position 7 is worth 1 here, as in field 5, so any odd field 7 keeps
                            ' nudmmbNumDispositivoRed and its label on screen.
                            If CharAt(bits, 7) = "0" Then
                                .nudmmbNumDispositivoRed.Visible = False
                                .lblmmbNumDispositivoRed.Visible = False
                            Else
                                .nudmmbNumDispositivoRed.Visible = True
                                .lblmmbNumDispositivoRed.Visible = True
                            End If

                            ' Position 6 is worth 2. Field 7 = 6 gives "00000110": it shows this
                            ' pair and the radio power pair below, and hides the device number
                            ' pair above.
                            If CharAt(bits, 6) = "0" Then
                                .nudmmbIdentificadorRed.Visible = False
                                .lblmmbIdentificadorRed.Visible = False
                            Else
                                .nudmmbIdentificadorRed.Visible = True
                                .lblmmbIdentificadorRed.Visible = True
                            End If

                            ' Position 5 is worth 4. cmbmmbPotenciaRadio is a different control
                            ' from cmbmmbPotenciaRadioCraft, which part 4 switches from its own
                            ' field 11, so the two can be visible at different times.
                            If CharAt(bits, 5) = "0" Then
                                .cmbmmbPotenciaRadio.Visible = False
                                .lblmmbPotenciaRadio.Visible = False
                            Else
                                .cmbmmbPotenciaRadio.Visible = True
                                .lblmmbPotenciaRadio.Visible = True
                            End If

                            ' Position 4 is worth 8 and position 3 below is worth 16. The two
                            ' association combos are switched independently, so a value of 8 alone
                            ' shows only cmbmmbModoAsociacion and its label.
                            If CharAt(bits, 4) = "0" Then
                                .cmbmmbModoAsociacion.Visible = False
                                .lblmmbModoAsociacion.Visible = False
                            Else
                                .cmbmmbModoAsociacion.Visible = True
                                .lblmmbModoAsociacion.Visible = True
                            End If

                            ' Position 3 is worth 16. Field 7 = 24 gives "00011000": it shows both
                            ' association combos and hides every other pair in this block.
                            If CharAt(bits, 3) = "0" Then
                                .cmbmmbCriterioAsociacion.Visible = False
                                .lblmmbCriterioAsociacion.Visible = False
                            Else
                                .cmbmmbCriterioAsociacion.Visible = True
                                .lblmmbCriterioAsociacion.Visible = True
                            End If

                            ' Position 2 is worth 32, so field 7 = 32 gives "00100000" and shows
                            ' only cmbmmbModoBajoConsumo and its label.
                            If CharAt(bits, 2) = "0" Then
                                .cmbmmbModoBajoConsumo.Visible = False
                                .lblmmbModoBajoConsumo.Visible = False
                            Else
                                .cmbmmbModoBajoConsumo.Visible = True
                                .lblmmbModoBajoConsumo.Visible = True
                            End If

                            ' Position 1 is worth 64. Field 7 = 64 gives "01000000", which leaves
                            ' nudmmbLongitudSuperframe and its label as the only controls of this
                            ' block on screen.
                            If CharAt(bits, 1) = "0" Then
                                .nudmmbLongitudSuperframe.Visible = False
                                .lblmmbLongitudSuperframe.Visible = False
                            Else
                                .nudmmbLongitudSuperframe.Visible = True
                                .lblmmbLongitudSuperframe.Visible = True
                            End If

                            ' Position 0 also drives lblmmbResetRadioHoras, so all three controls
                            ' of this setting appear and vanish together.
                            If CharAt(bits, 0) = "0" Then
                                ' Position 0 is worth 128. PadLeft does not trim, so field 7 = 256
                                ' becomes "100000000". Position 0 is then "1" and positions 1 to 7
                                ' are "0", so only this reset group shows, and the lowest bit of
                                ' the value is never examined.
                                .nudmmbResetRadio.Visible = False
                                .lblmmbResetRadioHoras.Visible = False
                                .lblmmbResetRadio.Visible = False
                            Else
                                .nudmmbResetRadio.Visible = True
                                .lblmmbResetRadioHoras.Visible = True
                                .lblmmbResetRadio.Visible = True
                            End If
                        End If

                        'GSM1
                        If trozos(8).Length > 0 Then
                            ' Only positions 7, 5, 3 and 1 of field 8 are tested. A set bit at 6,
                            ' 4, 2 or 0 has no effect on the screen.
                            Dim bits As String
                            ' Field 8 = 85 gives "01010101", with "1" at positions 1, 3, 5 and 7,
                            ' and shows all four pairs. A value of 170 gives "10101010" and hides
                            ' all four, because its set bits sit only at positions this block
                            ' never tests.
                            bits = Convert.ToString(CInt(trozos(8)), 2).PadLeft(8, "0"c)
                            ' Position 7 is worth 1, so any odd field 8 shows the radio network
                            ' password pair.
                            If CharAt(bits, 7) = "0" Then
                                .lblmmbPassRedRadio.Visible = False
                                .nudmmbPassRedRadio.Visible = False
                            Else
                                .lblmmbPassRedRadio.Visible = True
                                .nudmmbPassRedRadio.Visible = True
                            End If

                            ' The caption, the numeric box and the minutes label follow one bit,
                            ' so the unit never stays visible next to a hidden value.
                            If CharAt(bits, 5) = "0" Then
                                ' Position 5 is worth 4. A field 8 of 4 shows the three
                                ' coordinator controls and hides the password, PIN1 and PUK1
                                ' pairs.
                                .nudmmbMinSinNoticiasCoord.Visible = False
                                .lblmmbMinSinNoticiasCoordMin.Visible = False
                                .lblmmbMinSinNoticiasCoord.Visible = False
                            Else
                                .nudmmbMinSinNoticiasCoord.Visible = True
                                .lblmmbMinSinNoticiasCoordMin.Visible = True
                                .lblmmbMinSinNoticiasCoord.Visible = True
                            End If

                            ' Position 3 is worth 16. The second SIM's PIN is not here; part 1
                            ' switches it from field 21, position 7.
                            If CharAt(bits, 3) = "0" Then
                                .nudmmbPIN1.Visible = False
                                .lblmmbPIN1.Visible = False
                            Else
                                .nudmmbPIN1.Visible = True
                                .lblmmbPIN1.Visible = True
                            End If

                            ' Position 1 is worth 64, so a value of 64 alone ("01000000") shows
                            ' the PUK pair and hides the other three pairs of this block.
                            If CharAt(bits, 1) = "0" Then
                                .nudmmbPUK1.Visible = False
                                .lblmmbPUK1.Visible = False
                            Else
                                .nudmmbPUK1.Visible = True
                                .lblmmbPUK1.Visible = True
                            End If
                        End If

                        'Autobanda y puerto ethernet
                        If trozos(9).Length > 0 Then
                            ' Field 9 in part 0 uses positions 5 and 4 only. The other six
                            ' positions are ignored here.
                            Dim bits As String
                            ' Position 5 is worth 4 and position 4 is worth 8. Field 9 = 12 gives
                            ' "00001100" and shows both groups, 4 shows only the band boxes, and 8
                            ' only the Ethernet password pair.
                            bits = Convert.ToString(CInt(trozos(9)), 2).PadLeft(8, "0"c)
                            ' One bit covers chkmmbAutobanda1 and all five band check boxes of the
                            ' first set. The band boxes cannot be shown one by one from this
                            ' report.
                            If CharAt(bits, 5) = "0" Then
                                ' The second set of band boxes, whose names end in _2, is switched
                                ' by part 1, field 21, position 1. The two sets can therefore be
                                ' shown differently.
                                .chkmmbAutobanda1.Visible = False
                                .chkmmbPCS1900_1.Visible = False
                                .chkmmbPCS1800_1.Visible = False
                                .chkmmbDCS1800_1.Visible = False
                                .chkmmbGSM900_1.Visible = False
                                .chkmmbGSM850_1.Visible = False
                            Else
                                .chkmmbAutobanda1.Visible = True
                                .chkmmbPCS1900_1.Visible = True
                                .chkmmbPCS1800_1.Visible = True
                                .chkmmbDCS1800_1.Visible = True
                                .chkmmbGSM900_1.Visible = True
                                .chkmmbGSM850_1.Visible = True
                            End If

                            ' The Ethernet password pair is unrelated to the band boxes above but
                            ' shares field 9 with them, so the device has to send both bits in one
                            ' value.
                            If CharAt(bits, 4) = "0" Then
                                .lblmmbPasswordEthernet.Visible = False
                                .txtmmbPasswordEthernet.Visible = False
                            Else
                                .lblmmbPasswordEthernet.Visible = True
                                .txtmmbPasswordEthernet.Visible = True
                            End If
                        End If

                        'DNS
                        If trozos(11).Length > 0 Then
                            ' Field 11 uses positions 5 and 1. Each position hides or shows the
                            ' four octet boxes and the caption of one DNS address together, so an
                            ' address is never shown with only some of its octets.
                            Dim bits As String
                            ' Position 5 is worth 4 and position 1 is worth 64. Field 11 = 68
                            ' gives "01000100" and shows both DNS addresses; 4 shows only the
                            ' first, and 64 only the second.
                            bits = Convert.ToString(CInt(trozos(11)), 2).PadLeft(8, "0"c)
                            ' The DNS boxes ending in _2 are a separate set. Part 1 drives them
                            ' from fields 21 and 22, not from this field.
                            If CharAt(bits, 5) = "0" Then
                                .txtmmbDNS1_a_1.Visible = False
                                .txtmmbDNS1_b_1.Visible = False
                                .txtmmbDNS1_c_1.Visible = False
                                .txtmmbDNS1_d_1.Visible = False
                                .lblmmbDNS1.Visible = False
                            Else
                                .txtmmbDNS1_a_1.Visible = True
                                .txtmmbDNS1_b_1.Visible = True
                                .txtmmbDNS1_c_1.Visible = True
                                .txtmmbDNS1_d_1.Visible = True
                                .lblmmbDNS1.Visible = True
                            End If

                            If CharAt(bits, 1) = "0" Then
                                .txtmmbDNS2_a_1.Visible = False
                                .txtmmbDNS2_b_1.Visible = False
                                .txtmmbDNS2_c_1.Visible = False
                                .txtmmbDNS2_d_1.Visible = False
                                .lblmmbDNS2.Visible = False
                            Else
                                .txtmmbDNS2_a_1.Visible = True
                                .txtmmbDNS2_b_1.Visible = True
                                .txtmmbDNS2_c_1.Visible = True
                                .txtmmbDNS2_d_1.Visible = True
                                .lblmmbDNS2.Visible = True
                            End If
                        End If

                        'APN
                        If trozos(12).Length > 0 Then
                            ' This block and several below name the mask Caracter or Cadena
                            ' instead of bits; the conversion and the tests are the same. Only
                            ' position 5 of field 12 is read.
                            Dim Caracter As String
                            ' Position 5 is worth 4, so any field 12 value with that bit set shows
                            ' the APN1 pair. Values 4, 5, 12 and 255 all show it; 0, 3 and 8 hide
                            ' it.
                            Caracter = Convert.ToString(CInt(trozos(12)), 2).PadLeft(8, "0"c)
                            If CharAt(Caracter, 5) = "0" Then
                                .txtmmbAPN1.Visible = False
                                .lblmmbAPN1.Visible = False
                            Else
                                .txtmmbAPN1.Visible = True
                                .lblmmbAPN1.Visible = True
                            End If
                        End If

                        'Usuario GPRS
                        If trozos(16).Length > 0 Then
                            ' Only position 4 of field 16 is read in this part.
                            Dim bits As String
                            ' Position 4 is worth 8, so field 16 = 8 shows the first GPRS user
                            ' pair and field 16 = 7 hides it.
                            bits = Convert.ToString(CInt(trozos(16)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 4) = "0" Then
                                .txtmmbUsuarioGPRS1.Visible = False
                                .lblmmbUsuarioGPRS1.Visible = False
                            Else
                                .txtmmbUsuarioGPRS1.Visible = True
                                .lblmmbUsuarioGPRS1.Visible = True
                            End If
                        End If

                        'Clave GPRS
                        If trozos(20).Length > 0 Then
                            ' Only position 3 of field 20 is read in this part.
                            Dim Caracter As String
                            ' Position 3 is worth 16, so field 20 = 16 ("00010000") shows the
                            ' first GPRS password pair. Values such as 15 or 32 hide it.
                            Caracter = Convert.ToString(CInt(trozos(20)), 2).PadLeft(8, "0"c)
                            If CharAt(Caracter, 3) = "0" Then
                                .txtmmbClaveGPRS1.Visible = False
                                .lblmmbClaveGPRS1.Visible = False
                            Else
                                .txtmmbClaveGPRS1.Visible = True
                                .lblmmbClaveGPRS1.Visible = True
                            End If
                        End If

                        'Direccion GPRS 
                        If trozos(24).Length > 0 Then
                            ' Only position 2 of field 24 is read in this part.
                            Dim Caracter As String
                            ' Position 2 is worth 32, so field 24 = 32 ("00100000") shows the
                            ' first GPRS address pair, and every value without that bit hides it.
                            Caracter = Convert.ToString(CInt(trozos(24)), 2).PadLeft(8, "0"c)
                            If CharAt(Caracter, 2) = "0" Then
                                .lblmmbDireccionGPRS1.Visible = False
                                .txtmmbDireccionGPRS1.Visible = False
                            Else
                                .lblmmbDireccionGPRS1.Visible = True
                                .txtmmbDireccionGPRS1.Visible = True
                            End If
                        End If

                        'Puerto GPRS TCP/IP
                        If trozos(28).Length > 0 Then
                            ' Field 28 uses positions 1 and 0 only. Position 1 drives the
                            ' connection-type combo and position 0 the port box, each with its own
                            ' label.
                            Dim bits As String
                            ' Position 1 is worth 64 and position 0 is worth 128. Field 28 = 192
                            ' shows both pairs, 64 shows only the connection type pair, and 128
                            ' shows only the port pair.
                            bits = Convert.ToString(CInt(trozos(28)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 1) = "0" Then
                                .lblmmbTipoConexionGRPS1.Visible = False
                                .cmbmmbTipoConexionGRPS1.Visible = False
                            Else
                                .lblmmbTipoConexionGRPS1.Visible = True
                                .cmbmmbTipoConexionGRPS1.Visible = True
                            End If

                            If CharAt(bits, 0) = "0" Then
                                .nudmmbPuertoGPRS1.Visible = False
                                .lblmmbPuertoGPRS1.Visible = False
                            Else
                                .nudmmbPuertoGPRS1.Visible = True
                                .lblmmbPuertoGPRS1.Visible = True
                            End If
                        End If

                        'GPRS Modo
                        If trozos(29).Length > 0 Then
                            ' Field 29 uses positions 6, 5, 4, 3, 1 and 0; positions 7 and 2 are
                            ' not read. Positions 4 and 3 cover the Ex1 controls and positions 1
                            ' and 0 the Ex2 controls.
                            Dim Caracter As String
                            ' The six tested positions add up to 222 ("11011110"), the smallest
                            ' value that shows every group in this block. Adding 1 or 32 sets a
                            ' position that is not tested and changes nothing on screen.
                            Caracter = Convert.ToString(CInt(trozos(29)), 2).PadLeft(8, "0"c)
                            ' Position 6 is worth 2, so field 29 = 2 shows the connection mode
                            ' combo and its label and hides everything else in this block.
                            If CharAt(Caracter, 6) = "0" Then
                                .cmbmmbModoConexionGPRS1.Visible = False
                                .lblmmbModoConexionGPRS1.Visible = False
                            Else
                                .cmbmmbModoConexionGPRS1.Visible = True
                                .lblmmbModoConexionGPRS1.Visible = True
                            End If

                            ' Position 5 is worth 4. The numeric box, its caption and its minutes
                            ' label switch together.
                            If CharAt(Caracter, 5) = "0" Then
                                .nudmmbMinSinClienteGPRS1.Visible = False
                                .lblmmbMinSinClienteGPRS1.Visible = False
                                .lblmmbMinSinClienteGPRS1min.Visible = False
                            Else
                                .nudmmbMinSinClienteGPRS1.Visible = True
                                .lblmmbMinSinClienteGPRS1.Visible = True
                                .lblmmbMinSinClienteGPRS1min.Visible = True
                            End If

                            ' All five Ex1 option controls share this bit with their caption: both
                            ' radio buttons, cmbmmbOpcionesEx1 and cmbmmbOpcionesEntrada1.
                            If CharAt(Caracter, 4) = "0" Then
                                ' Position 4 is worth 8. cmbmmbOpcionesEntrada1 is switched only
                                ' here, and cmbmmbOpcionesEntrada2 only at position 1. The option
                                ' groups from Ex3 onward have no such second combo in these
                                ' blocks.
                                .rbnmmbAlarmaEx1.Visible = False
                                .rbnmmbEstadoEx1.Visible = False
                                .cmbmmbOpcionesEx1.Visible = False
                                .cmbmmbOpcionesEntrada1.Visible = False
                                .lblmmbOpcionesEx1.Visible = False
                            Else
                                .rbnmmbAlarmaEx1.Visible = True
                                .rbnmmbEstadoEx1.Visible = True
                                .cmbmmbOpcionesEx1.Visible = True
                                .cmbmmbOpcionesEntrada1.Visible = True
                                .lblmmbOpcionesEx1.Visible = True
                            End If

                            ' lblmmbTmpEx1seg follows the same bit as the time box, so the unit
                            ' label is hidden whenever the value is.
                            If CharAt(Caracter, 3) = "0" Then
                                ' Position 3 is worth 16, so field 29 = 24 shows the whole of Ex1,
                                ' options and time.
                                .txtmmbTmpEx1.Visible = False
                                .lblmmbTmpEx1.Visible = False
                                .lblmmbTmpEx1seg.Visible = False
                            Else
                                .txtmmbTmpEx1.Visible = True
                                .lblmmbTmpEx1.Visible = True
                                .lblmmbTmpEx1seg.Visible = True
                            End If

                            ' Position 1 is worth 64. Ex2 gets the same five option controls as
                            ' Ex1, and field 29 = 192 shows the whole of Ex2.
                            If CharAt(Caracter, 1) = "0" Then
                                .rbnmmbAlarmaEx2.Visible = False
                                .rbnmmbEstadoEx2.Visible = False
                                .cmbmmbOpcionesEx2.Visible = False
                                .cmbmmbOpcionesEntrada2.Visible = False
                                .lblmmbOpcionesEx2.Visible = False
                            Else
                                .rbnmmbAlarmaEx2.Visible = True
                                .rbnmmbEstadoEx2.Visible = True
                                .cmbmmbOpcionesEx2.Visible = True
                                .cmbmmbOpcionesEntrada2.Visible = True
                                .lblmmbOpcionesEx2.Visible = True
                            End If

                            ' Position 0 is worth 128, the highest tested bit. Any value of 128 or
                            ' more that still fits in 8 characters shows the Ex2 time group.
                            If CharAt(Caracter, 0) = "0" Then
                                .txtmmbTmpEx2.Visible = False
                                .lblmmbTmpEx2.Visible = False
                                .lblmmbTmpEx2seg.Visible = False
                            Else
                                .txtmmbTmpEx2.Visible = True
                                .lblmmbTmpEx2.Visible = True
                                .lblmmbTmpEx2seg.Visible = True
                            End If
                        End If

                        'Entrada 3
                        If trozos(30).Length > 0 Then
                            ' Field 30 uses positions 6, 5, 3, 2 and 0; positions 7, 4 and 1 are
                            ' not read. Position 0 covers only the option controls of Ex5. The
                            ' time controls of Ex5 come from the next field.
                            Dim Cadena As String
                            ' The tested positions add up to 182 ("10110110"), which shows every
                            ' group this field drives. The Ex5 time controls still depend on field
                            ' 31.
                            Cadena = Convert.ToString(CInt(trozos(30)), 2).PadLeft(8, "0"c)

                            ' Position 6 is worth 2. The Ex3 option group has four controls and no
                            ' second combo, unlike Ex1 and Ex2.
                            If CharAt(Cadena, 6) = "0" Then
                                .rbnmmbAlarmaEx3.Visible = False
                                .rbnmmbEstadoEx3.Visible = False
                                .cmbmmbOpcionesEx3.Visible = False
                                .lblmmbOpcionesEx3.Visible = False
                            Else
                                .rbnmmbAlarmaEx3.Visible = True
                                .rbnmmbEstadoEx3.Visible = True
                                .cmbmmbOpcionesEx3.Visible = True
                                .lblmmbOpcionesEx3.Visible = True
                            End If

                            ' Position 5 is worth 4, so field 30 = 6 shows the whole of Ex3.
                            If CharAt(Cadena, 5) = "0" Then
                                .txtmmbTmpEx3.Visible = False
                                .lblmmbTmpEx3.Visible = False
                                .lblmmbTmpEx3seg.Visible = False
                            Else
                                .txtmmbTmpEx3.Visible = True
                                .lblmmbTmpEx3.Visible = True
                                .lblmmbTmpEx3seg.Visible = True
                            End If

                            ' Position 3 is worth 16. Ex4's option and time bits sit next to each
                            ' other at positions 3 and 2, so field 30 = 48 shows all of Ex4.
                            If CharAt(Cadena, 3) = "0" Then
                                .rbnmmbAlarmaEx4.Visible = False
                                .rbnmmbEstadoEx4.Visible = False
                                .cmbmmbOpcionesEx4.Visible = False
                                .lblmmbOpcionesEx4.Visible = False
                            Else
                                .rbnmmbAlarmaEx4.Visible = True
                                .rbnmmbEstadoEx4.Visible = True
                                .cmbmmbOpcionesEx4.Visible = True
                                .lblmmbOpcionesEx4.Visible = True
                            End If

                            ' Position 2 is worth 32, so a value of 32 shows the Ex4 time group
                            ' without its options.
                            If CharAt(Cadena, 2) = "0" Then
                                .txtmmbTmpEx4.Visible = False
                                .lblmmbTmpEx4.Visible = False
                                .lblmmbTmpEx4seg.Visible = False
                            Else
                                .txtmmbTmpEx4.Visible = True
                                .lblmmbTmpEx4.Visible = True
                                .lblmmbTmpEx4seg.Visible = True
                            End If

                            ' Position 0 is worth 128. Field 30 = 128 ("10000000") shows only the
                            ' Ex5 options and hides Ex3 and Ex4 completely.
                            If CharAt(Cadena, 0) = "0" Then
                                .rbnmmbAlarmaEx5.Visible = False
                                .rbnmmbEstadoEx5.Visible = False
                                .cmbmmbOpcionesEx5.Visible = False
                                .lblmmbOpcionesEx5.Visible = False
                            Else
                                .rbnmmbAlarmaEx5.Visible = True
                                .rbnmmbEstadoEx5.Visible = True
                                .cmbmmbOpcionesEx5.Visible = True
                                .lblmmbOpcionesEx5.Visible = True
                            End If
                        End If

                        'Entrada 5
                        If trozos(31).Length > 0 Then
                            ' Field 31 uses positions 7, 5, 4, 2 and 1; positions 6, 3 and 0 are
                            ' not read.
                            Dim Cadena As String
                            ' The tested positions add up to 109 ("01101101"). Field 31 = 1 shows
                            ' only the Ex5 time group and hides Ex6 and Ex7.
                            Cadena = Convert.ToString(CInt(trozos(31)), 2).PadLeft(8, "0"c)

                            ' These are the time controls of Ex5, whose option controls were set
                            ' by field 30, position 0. If field 31 is empty, these three controls
                            ' keep their old visibility even when the options just changed.
                            If CharAt(Cadena, 7) = "0" Then
                                ' Position 7 is worth 1. A fully visible Ex5 needs field 30 with
                                ' 128 set and field 31 with 1 set.
                                .txtmmbTmpEx5.Visible = False
                                .lblmmbTmpEx5.Visible = False
                                .lblmmbTmpEx5seg.Visible = False
                            Else
                                .txtmmbTmpEx5.Visible = True
                                .lblmmbTmpEx5.Visible = True
                                .lblmmbTmpEx5seg.Visible = True
                            End If

                            ' Position 5 is worth 4. Ex6's options are here and its time group is
                            ' at position 4, worth 8, so 12 shows all of Ex6.
                            If CharAt(Cadena, 5) = "0" Then
                                .rbnmmbAlarmaEx6.Visible = False
                                .rbnmmbEstadoEx6.Visible = False
                                .cmbmmbOpcionesEx6.Visible = False
                                .lblmmbOpcionesEx6.Visible = False
                            Else
                                .rbnmmbAlarmaEx6.Visible = True
                                .rbnmmbEstadoEx6.Visible = True
                                .cmbmmbOpcionesEx6.Visible = True
                                .lblmmbOpcionesEx6.Visible = True
                            End If

                            ' Position 4 is worth 8, so a value of 8 shows the Ex6 time group
                            ' while its option controls stay hidden.
                            If CharAt(Cadena, 4) = "0" Then
                                .txtmmbTmpEx6.Visible = False
                                .lblmmbTmpEx6.Visible = False
                                .lblmmbTmpEx6seg.Visible = False
                            Else
                                .txtmmbTmpEx6.Visible = True
                                .lblmmbTmpEx6.Visible = True
                                .lblmmbTmpEx6seg.Visible = True
                            End If

                            ' Position 2 is worth 32. Ex7 uses positions 2 and 1, so field 31 = 96
                            ' shows all of Ex7.
                            If CharAt(Cadena, 2) = "0" Then
                                .rbnmmbAlarmaEx7.Visible = False
                                .rbnmmbEstadoEx7.Visible = False
                                .cmbmmbOpcionesEx7.Visible = False
                                .lblmmbOpcionesEx7.Visible = False
                            Else
                                .rbnmmbAlarmaEx7.Visible = True
                                .rbnmmbEstadoEx7.Visible = True
                                .cmbmmbOpcionesEx7.Visible = True
                                .lblmmbOpcionesEx7.Visible = True
                            End If

                            ' Position 1 is worth 64, so 64 alone shows the Ex7 time group and
                            ' hides its options.
                            If CharAt(Cadena, 1) = "0" Then
                                .txtmmbTmpEx7.Visible = False
                                .lblmmbTmpEx7.Visible = False
                                .lblmmbTmpEx7seg.Visible = False
                            Else
                                .txtmmbTmpEx7.Visible = True
                                .lblmmbTmpEx7.Visible = True
                                .lblmmbTmpEx7seg.Visible = True
                            End If
                        End If

                        'Entrada 8
                        If trozos(32).Length > 0 Then
                            ' Field 32 uses positions 7, 6, 4, 3, 1 and 0, covering the option and
                            ' time pairs of Ex8, Ex9 and Ex10 in that order.
                            Dim Cadena As String
                            ' The tested positions add up to 219 ("11011011"): one option bit and
                            ' one time bit for each entry, with positions 5 and 2 left unused
                            ' between the entries.
                            Cadena = Convert.ToString(CInt(trozos(32)), 2).PadLeft(8, "0"c)

                            ' Position 7 is worth 1, so an odd field 32 shows the Ex8 option
                            ' group.
                            If CharAt(Cadena, 7) = "0" Then
                                .rbnmmbAlarmaEx8.Visible = False
                                .rbnmmbEstadoEx8.Visible = False
                                .cmbmmbOpcionesEx8.Visible = False
                                .lblmmbOpcionesEx8.Visible = False
                            Else
                                .rbnmmbAlarmaEx8.Visible = True
                                .rbnmmbEstadoEx8.Visible = True
                                .cmbmmbOpcionesEx8.Visible = True
                                .lblmmbOpcionesEx8.Visible = True
                            End If

                            ' Position 6 is worth 2. Field 32 = 3 shows the whole of Ex8 and hides
                            ' Ex9 and Ex10.
                            If CharAt(Cadena, 6) = "0" Then
                                .txtmmbTmpEx8.Visible = False
                                .lblmmbTmpEx8.Visible = False
                                .lblmmbTmpEx8seg.Visible = False
                            Else
                                .txtmmbTmpEx8.Visible = True
                                .lblmmbTmpEx8.Visible = True
                                .lblmmbTmpEx8seg.Visible = True
                            End If

                            ' Position 4 is worth 8. Ex9 takes positions 4 and 3, so field 32 = 24
                            ' shows all of Ex9.
                            If CharAt(Cadena, 4) = "0" Then
                                .rbnmmbAlarmaEx9.Visible = False
                                .rbnmmbEstadoEx9.Visible = False
                                .cmbmmbOpcionesEx9.Visible = False
                                .lblmmbOpcionesEx9.Visible = False
                            Else
                                .rbnmmbAlarmaEx9.Visible = True
                                .rbnmmbEstadoEx9.Visible = True
                                .cmbmmbOpcionesEx9.Visible = True
                                .lblmmbOpcionesEx9.Visible = True
                            End If

                            ' Position 3 is worth 16, so a value of 16 shows the Ex9 time group
                            ' alone.
                            If CharAt(Cadena, 3) = "0" Then
                                .txtmmbTmpEx9.Visible = False
                                .lblmmbTmpEx9.Visible = False
                                .lblmmbTmpEx9seg.Visible = False
                            Else
                                .txtmmbTmpEx9.Visible = True
                                .lblmmbTmpEx9.Visible = True
                                .lblmmbTmpEx9seg.Visible = True
                            End If

                            ' Position 1 is worth 64. Ex10 takes positions 1 and 0, so field 32 =
                            ' 192 shows all of Ex10.
                            If CharAt(Cadena, 1) = "0" Then
                                .rbnmmbAlarmaEx10.Visible = False
                                .rbnmmbEstadoEx10.Visible = False
                                .cmbmmbOpcionesEx10.Visible = False
                                .lblmmbOpcionesEx10.Visible = False
                            Else
                                .rbnmmbAlarmaEx10.Visible = True
                                .rbnmmbEstadoEx10.Visible = True
                                .cmbmmbOpcionesEx10.Visible = True
                                .lblmmbOpcionesEx10.Visible = True
                            End If

                            ' Position 0 is worth 128, so a value of 128 shows the Ex10 time group
                            ' alone.
                            If CharAt(Cadena, 0) = "0" Then
                                .txtmmbTmpEx10.Visible = False
                                .lblmmbTmpEx10.Visible = False
                                .lblmmbTmpEx10seg.Visible = False
                            Else
                                .txtmmbTmpEx10.Visible = True
                                .lblmmbTmpEx10.Visible = True
                                .lblmmbTmpEx10seg.Visible = True
                            End If
                        End If

                        'Entrada 11
                        If trozos(33).Length > 0 Then
                            ' Field 33 uses positions 6, 5, 3, 2 and 0. The time controls of Ex13
                            ' are not here but in field 34, position 7, so Ex13 is split across
                            ' two fields.
                            Dim Cadena As String
                            ' The layout matches field 30: 182 ("10110110") shows every group this
                            ' field drives. A value of 6 shows all of Ex11 and hides Ex12 and the
                            ' Ex13 options.
                            Cadena = Convert.ToString(CInt(trozos(33)), 2).PadLeft(8, "0"c)

                            ' Position 6 is worth 2, so field 33 = 2 shows the Ex11 options alone.
                            If CharAt(Cadena, 6) = "0" Then
                                .rbnmmbAlarmaEx11.Visible = False
                                .rbnmmbEstadoEx11.Visible = False
                                .cmbmmbOpcionesEx11.Visible = False
                                .lblmmbOpcionesEx11.Visible = False
                            Else
                                .rbnmmbAlarmaEx11.Visible = True
                                .rbnmmbEstadoEx11.Visible = True
                                .cmbmmbOpcionesEx11.Visible = True
                                .lblmmbOpcionesEx11.Visible = True
                            End If

                            ' Position 5 is worth 4, so field 33 = 4 shows the Ex11 time group
                            ' alone.
                            If CharAt(Cadena, 5) = "0" Then
                                .txtmmbTmpEx11.Visible = False
                                .lblmmbTmpEx11.Visible = False
                                .lblmmbTmpEx11seg.Visible = False
                            Else
                                .txtmmbTmpEx11.Visible = True
                                .lblmmbTmpEx11.Visible = True
                                .lblmmbTmpEx11seg.Visible = True
                            End If

                            ' Position 3 is worth 16. Ex12 uses positions 3 and 2, so field 33 =
                            ' 48 shows all of Ex12.
                            If CharAt(Cadena, 3) = "0" Then
                                .rbnmmbAlarmaEx12.Visible = False
                                .rbnmmbEstadoEx12.Visible = False
                                .cmbmmbOpcionesEx12.Visible = False
                                .lblmmbOpcionesEx12.Visible = False
                            Else
                                .rbnmmbAlarmaEx12.Visible = True
                                .rbnmmbEstadoEx12.Visible = True
                                .cmbmmbOpcionesEx12.Visible = True
                                .lblmmbOpcionesEx12.Visible = True
                            End If

                            ' Position 2 is worth 32, so field 33 = 32 shows the Ex12 time group
                            ' without its options.
                            If CharAt(Cadena, 2) = "0" Then
                                .txtmmbTmpEx12.Visible = False
                                .lblmmbTmpEx12.Visible = False
                                .lblmmbTmpEx12seg.Visible = False
                            Else
                                .txtmmbTmpEx12.Visible = True
                                .lblmmbTmpEx12.Visible = True
                                .lblmmbTmpEx12seg.Visible = True
                            End If

                            ' Position 0 is worth 128, so field 33 = 128 shows only the Ex13
                            ' options.
                            If CharAt(Cadena, 0) = "0" Then
                                .rbnmmbAlarmaEx13.Visible = False
                                .rbnmmbEstadoEx13.Visible = False
                                .cmbmmbOpcionesEx13.Visible = False
                                .lblmmbOpcionesEx13.Visible = False
                            Else
                                .rbnmmbAlarmaEx13.Visible = True
                                .rbnmmbEstadoEx13.Visible = True
                                .cmbmmbOpcionesEx13.Visible = True
                                .lblmmbOpcionesEx13.Visible = True
                            End If
                        End If

                        'Entrada 14
                        If trozos(34).Length > 0 Then
                            ' Field 34 uses positions 7, 5, 4, 2 and 1; positions 6, 3 and 0 are
                            ' not read.
                            Dim Cadena As String
                            ' The layout matches field 31: 109 ("01101101") shows every group this
                            ' field drives, and 1 shows only the Ex13 time group.
                            Cadena = Convert.ToString(CInt(trozos(34)), 2).PadLeft(8, "0"c)

                            ' Position 7 completes Ex13, whose option controls came from field 33,
                            ' position 0. An empty field 34 leaves these three controls as they
                            ' were.
                            If CharAt(Cadena, 7) = "0" Then
                                ' Position 7 is worth 1, so any odd field 34 shows the Ex13 time
                                ' controls.
                                .txtmmbTmpEx13.Visible = False
                                .lblmmbTmpEx13.Visible = False
                                .lblmmbTmpEx13seg.Visible = False
                            Else
                                .txtmmbTmpEx13.Visible = True
                                .lblmmbTmpEx13.Visible = True
                                .lblmmbTmpEx13seg.Visible = True
                            End If

                            ' Position 5 is worth 4. Ex14 uses positions 5 and 4, so field 34 = 12
                            ' shows all of Ex14.
                            If CharAt(Cadena, 5) = "0" Then
                                .rbnmmbAlarmaEx14.Visible = False
                                .rbnmmbEstadoEx14.Visible = False
                                .cmbmmbOpcionesEx14.Visible = False
                                .lblmmbOpcionesEx14.Visible = False
                            Else
                                .rbnmmbAlarmaEx14.Visible = True
                                .rbnmmbEstadoEx14.Visible = True
                                .cmbmmbOpcionesEx14.Visible = True
                                .lblmmbOpcionesEx14.Visible = True
                            End If

                            ' Position 4 is worth 8, so field 34 = 8 shows the Ex14 time group
                            ' alone.
                            If CharAt(Cadena, 4) = "0" Then
                                .txtmmbTmpEx14.Visible = False
                                .lblmmbTmpEx14.Visible = False
                                .lblmmbTmpEx14seg.Visible = False
                            Else
                                .txtmmbTmpEx14.Visible = True
                                .lblmmbTmpEx14.Visible = True
                                .lblmmbTmpEx14seg.Visible = True
                            End If

                            ' Position 2 is worth 32. Ex15 uses positions 2 and 1, so field 34 =
                            ' 96 shows all of Ex15.
                            If CharAt(Cadena, 2) = "0" Then
                                .rbnmmbAlarmaEx15.Visible = False
                                .rbnmmbEstadoEx15.Visible = False
                                .cmbmmbOpcionesEx15.Visible = False
                                .lblmmbOpcionesEx15.Visible = False
                            Else
                                .rbnmmbAlarmaEx15.Visible = True
                                .rbnmmbEstadoEx15.Visible = True
                                .cmbmmbOpcionesEx15.Visible = True
                                .lblmmbOpcionesEx15.Visible = True
                            End If

                            ' Position 1 is worth 64, so field 34 = 64 shows the Ex15 time group
                            ' alone.
                            If CharAt(Cadena, 1) = "0" Then
                                .txtmmbTmpEx15.Visible = False
                                .lblmmbTmpEx15.Visible = False
                                .lblmmbTmpEx15seg.Visible = False
                            Else
                                .txtmmbTmpEx15.Visible = True
                                .lblmmbTmpEx15.Visible = True
                                .lblmmbTmpEx15seg.Visible = True
                            End If
                        End If

                        'Entrada 16
                        If trozos(35).Length > 0 Then
                            ' Field 35 uses positions 7, 6, 4, 2, 1 and 0. After the Ex16 pair
                            ' come four groups that are unrelated to the numbered entries, each on
                            ' its own bit.
                            Dim Cadena As String
                            ' The tested positions add up to 235 ("11101011"). Positions 5 and 3
                            ' are not read, so values such as 4 or 16 change nothing here.
                            Cadena = Convert.ToString(CInt(trozos(35)), 2).PadLeft(8, "0"c)

                            ' Position 7 is worth 1, and position 6 below is worth 2, so field 35
                            ' = 3 shows the whole of Ex16.
                            If CharAt(Cadena, 7) = "0" Then
                                .rbnmmbAlarmaEx16.Visible = False
                                .rbnmmbEstadoEx16.Visible = False
                                .cmbmmbOpcionesEx16.Visible = False
                                .lblmmbOpcionesEx16.Visible = False
                            Else
                                .rbnmmbAlarmaEx16.Visible = True
                                .rbnmmbEstadoEx16.Visible = True
                                .cmbmmbOpcionesEx16.Visible = True
                                .lblmmbOpcionesEx16.Visible = True
                            End If

                            ' Position 6 is worth 2, so field 35 = 2 shows the Ex16 time group
                            ' without its options.
                            If CharAt(Cadena, 6) = "0" Then
                                .txtmmbTmpEx16.Visible = False
                                .lblmmbTmpEx16.Visible = False
                                .lblmmbTmpEx16seg.Visible = False
                            Else
                                .txtmmbTmpEx16.Visible = True
                                .lblmmbTmpEx16.Visible = True
                                .lblmmbTmpEx16seg.Visible = True
                            End If

                            If CharAt(Cadena, 4) = "0" Then
                                ' Position 4 is worth 8. The voltage box, its caption and its unit
                                ' label switch together.
                                .txtmmbTensionBateriaBaja.Visible = False
                                .lblmmbTensionBateriaBaja.Visible = False
                                .lblmmbTensionBateriaBajaV.Visible = False
                            Else
                                .txtmmbTensionBateriaBaja.Visible = True
                                .lblmmbTensionBateriaBaja.Visible = True
                                .lblmmbTensionBateriaBajaV.Visible = True
                            End If

                            If CharAt(Cadena, 2) = "0" Then
                                ' Position 2 is worth 32, so field 35 = 32 shows the GSM1 daily
                                ' SMS limit pair alone.
                                .lblmmbMaxSMSxdiaGSM1.Visible = False
                                .nudmmbMaxSMSxdiaGSM1.Visible = False
                            Else
                                .lblmmbMaxSMSxdiaGSM1.Visible = True
                                .nudmmbMaxSMSxdiaGSM1.Visible = True
                            End If

                            If CharAt(Cadena, 1) = "0" Then
                                ' Position 1 is worth 64. The GSM1 and GSM2 limits have separate
                                ' bits, so either can be shown alone, and 96 shows both.
                                .lblmmbMaxSMSxdiaGSM2.Visible = False
                                .nudmmbMaxSMSxdiaGSM2.Visible = False
                            Else
                                .lblmmbMaxSMSxdiaGSM2.Visible = True
                                .nudmmbMaxSMSxdiaGSM2.Visible = True
                            End If

                            ' The three rbnmmbEntradaAnal1 radio buttons and
                            ' chkPulsanteEntradaAnal1 share one bit, so the choice is never shown
                            ' with some of its options missing. The matching alarm box is read
                            ' from field 36, position 7.
                            If CharAt(Cadena, 0) = "0" Then
                                ' Position 0 is worth 128. Only Visible is set here, so the hidden
                                ' radio buttons keep whichever one was checked before.
                                .rbnmmbEntradaAnal1_deshabilitada.Visible = False
                                .rbnmmbEntradaAnal1_Tension.Visible = False
                                .rbnmmbEntradaAnal1_Corriente.Visible = False
                                .chkPulsanteEntradaAnal1.Visible = False
                            Else
                                .rbnmmbEntradaAnal1_deshabilitada.Visible = True
                                .rbnmmbEntradaAnal1_Tension.Visible = True
                                .rbnmmbEntradaAnal1_Corriente.Visible = True
                                .chkPulsanteEntradaAnal1.Visible = True
                            End If
                        End If

                        ' Field 36 is the last index read by part 0 and uses positions 7, 5, 4, 3,
                        ' 2 and 0. Position 3 covers the analog input 2 controls, and position 2
                        ' covers its alarm box.
                        If trozos(36).Length > 0 Then
                            ' Field 36 holds the last mask of part 0. A report with exactly 36
                            ' fields, indices 0 to 35, applies every block above and then throws
                            ' here, so it reaches the error message after most of the form has
                            ' already changed.
                            Dim bits As String
                            ' The tested positions add up to 189 ("10111101"). Positions 6 and 1
                            ' are not read, so 2 or 64 change nothing in this block.
                            bits = Convert.ToString(CInt(trozos(36)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 7) = "0" Then
                                ' Position 7 is worth 1. The input 1 alarm box is driven
                                ' separately from its radio buttons, which came from field 35,
                                ' position 0.
                                .txtmmbEnt1_Alarma.Visible = False
                                .lbl_Alarma_A1.Visible = False
                            Else
                                .txtmmbEnt1_Alarma.Visible = True
                                .lbl_Alarma_A1.Visible = True
                            End If

                            ' Each of these bits switches one check box from each of the two
                            ' chkmmbTXsmsCControl groups, so the two groups stay in step for the
                            ' same index.
                            If CharAt(bits, 5) = "0" Then
                                ' Position 5 is worth 4, so field 36 = 4 shows the first check box
                                ' of each chkmmbTXsmsCControl group.
                                .chkmmbTXsmsCControl1_1.Visible = False
                                .chkmmbTXsmsCControl2_1.Visible = False
                            Else
                                .chkmmbTXsmsCControl1_1.Visible = True
                                .chkmmbTXsmsCControl2_1.Visible = True
                            End If

                            If CharAt(bits, 4) = "0" Then
                                ' Position 4 is worth 8, so field 36 = 12 shows both check boxes
                                ' of both chkmmbTXsmsCControl groups.
                                .chkmmbTXsmsCControl1_2.Visible = False
                                .chkmmbTXsmsCControl2_2.Visible = False
                            Else
                                .chkmmbTXsmsCControl1_2.Visible = True
                                .chkmmbTXsmsCControl2_2.Visible = True
                            End If

                            If CharAt(bits, 3) = "0" Then
                                ' Position 3 is worth 16. Like input 1, input 2 has its radio
                                ' buttons and its alarm box on separate bits, here in the same
                                ' field.
                                .rbnmmbEntradaAnal2_deshabilitada.Visible = False
                                .rbnmmbEntradaAnal2_Tension.Visible = False
                                .rbnmmbEntradaAnal2_Corriente.Visible = False
                                .chkPulsanteEntradaAnal2.Visible = False
                            Else
                                .rbnmmbEntradaAnal2_deshabilitada.Visible = True
                                .rbnmmbEntradaAnal2_Tension.Visible = True
                                .rbnmmbEntradaAnal2_Corriente.Visible = True
                                .chkPulsanteEntradaAnal2.Visible = True
                            End If

                            If CharAt(bits, 2) = "0" Then
                                ' Position 2 is worth 32, so field 36 = 48 shows analog input 2
                                ' together with its alarm box.
                                .txtmmbEnt2_Alarma.Visible = False
                                .lbl_Alarma_A2.Visible = False
                            Else
                                .txtmmbEnt2_Alarma.Visible = True
                                .lbl_Alarma_A2.Visible = True
                            End If

                            If CharAt(bits, 0) = "0" Then
                                ' Position 0 is worth 128, so a value of 128 shows the AP minimum
                                ' pair and hides every other group of this block.
                                .txtmmbAP_Minima.Visible = False
                                .lblmmbAP_Minima.Visible = False
                            Else
                                .txtmmbAP_Minima.Visible = True
                                .lblmmbAP_Minima.Visible = True
                            End If
                        End If
                    ' Part 1 reads up to field 35, so it needs at least 36 fields. Fields 18, 20,
                    ' 23 to 26, 28 to 30 and 32 to 34 are not read, but they must be present to
                    ' keep the indices in place.
                    Case 1
                        ' Part 1 reuses the same indices as part 0 for other controls, so only the
                        ' part number read earlier decides what field 5 means here. A report
                        ' tagged with the wrong part would switch an unrelated set of controls
                        ' without any error.
                        If trozos(5).Length > 0 Then
                            ' Field 5 uses positions 6, 5, 4, 2 and 1; positions 7, 3 and 0 are
                            ' not read. Outputs 1 and 2 each take two neighbouring bits, one for
                            ' the configuration combo and one for the time box.
                            Dim bits As String
                            ' The tested positions add up to 110 ("01101110"). Positions 7, 3 and
                            ' 0 are not read, so the values 1, 16 and 128 change nothing here.
                            bits = Convert.ToString(CInt(trozos(5)), 2).PadLeft(8, "0"c)
                            ' Position 6 is worth 2. The temperature box switches together with
                            ' its caption and its unit label.
                            If CharAt(bits, 6) = "0" Then
                                .nudmmbMaximaTemperatura.Visible = False
                                .lblmmbMaximaTemperatura.Visible = False
                                .lblmmbMaximaTemperaturaC.Visible = False
                            Else
                                .nudmmbMaximaTemperatura.Visible = True
                                .lblmmbMaximaTemperatura.Visible = True
                                .lblmmbMaximaTemperaturaC.Visible = True
                            End If

                            If CharAt(bits, 5) = "0" Then
                                ' Position 5 is worth 4 and position 4 below is worth 8, so field
                                ' 5 = 12 shows output 1 completely: configuration combo and time
                                ' box.
                                .cmbmmbConfSalida1.Visible = False
                                .lblmmbConfSalida1.Visible = False
                            Else
                                .cmbmmbConfSalida1.Visible = True
                                .lblmmbConfSalida1.Visible = True
                            End If

                            If CharAt(bits, 4) = "0" Then
                                .txtmmbTmpSal1.Visible = False
                                .lblmmbTmpSal1.Visible = False
                                .lblmmbTmpSal1Seg.Visible = False
                            Else
                                .txtmmbTmpSal1.Visible = True
                                .lblmmbTmpSal1.Visible = True
                                .lblmmbTmpSal1Seg.Visible = True
                            End If

                            If CharAt(bits, 2) = "0" Then
                                ' Position 2 is worth 32 and position 1 below is worth 64, so
                                ' field 5 = 96 shows output 2 completely.
                                .cmbmmbConfSalida2.Visible = False
                                .lblmmbConfSalida2.Visible = False
                            Else
                                .cmbmmbConfSalida2.Visible = True
                                .lblmmbConfSalida2.Visible = True
                            End If

                            If CharAt(bits, 1) = "0" Then
                                .txtmmbTmpSal2.Visible = False
                                .lblmmbTmpSal2.Visible = False
                                .lblmmbTmpSal2Seg.Visible = False
                            Else
                                .txtmmbTmpSal2.Visible = True
                                .lblmmbTmpSal2.Visible = True
                                .lblmmbTmpSal2Seg.Visible = True
                            End If

                        End If

                        ' Field 6 follows the same layout as part 0, field 32: 219 ("11011011")
                        ' shows every group. If field 6 is empty, outputs 3 and 4 and both GPS
                        ' times keep their previous visibility.
                        If trozos(6).Length > 0 Then
                            ' Field 6 uses positions 7, 6, 4, 3, 1 and 0. Outputs 3 and 4 take two
                            ' bits each, and the two GPS time settings take the last two.
                            Dim bits As String
                            ' The value 219 is 1+2+8+16+64+128. Each pair of neighbouring tested
                            ' positions belongs to one output or to the pair of GPS times.
                            bits = Convert.ToString(CInt(trozos(6)), 2).PadLeft(8, "0"c)

                            If CharAt(bits, 7) = "0" Then
                                ' Position 7 is worth 1 and position 6 is worth 2, so field 6 = 3
                                ' shows output 3 completely.
                                .cmbmmbConfSalida3.Visible = False
                                .lblmmbConfSalida3.Visible = False
                            Else
                                .cmbmmbConfSalida3.Visible = True
                                .lblmmbConfSalida3.Visible = True
                            End If

                            If CharAt(bits, 6) = "0" Then
                                .txtmmbTmpSal3.Visible = False
                                .lblmmbTmpSal3.Visible = False
                                .lblmmbTmpSal3Seg.Visible = False
                            Else
                                .txtmmbTmpSal3.Visible = True
                                .lblmmbTmpSal3.Visible = True
                                .lblmmbTmpSal3Seg.Visible = True
                            End If

                            If CharAt(bits, 4) = "0" Then
                                ' Position 4 is worth 8 and position 3 is worth 16, so field 6 =
                                ' 24 shows output 4 completely.
                                .cmbmmbConfSalida4.Visible = False
                                .lblmmbConfSalida4.Visible = False
                            Else
                                .cmbmmbConfSalida4.Visible = True
                                .lblmmbConfSalida4.Visible = True
                            End If

                            If CharAt(bits, 3) = "0" Then
                                .txtmmbTmpSal4.Visible = False
                                .lblmmbTmpSal4.Visible = False
                                .lblmmbTmpSal4Seg.Visible = False
                            Else
                                .txtmmbTmpSal4.Visible = True
                                .lblmmbTmpSal4.Visible = True
                                .lblmmbTmpSal4Seg.Visible = True
                            End If

                            If CharAt(bits, 1) = "0" Then
                                ' Position 1 is worth 64. The on time and its minutes label follow
                                ' this bit.
                                .nudmmbTiempoGPSOn.Visible = False
                                .lblmmbTiempoGPSOn.Visible = False
                                .lblmmbTiempoGPSOnMin.Visible = False
                            Else
                                .nudmmbTiempoGPSOn.Visible = True
                                .lblmmbTiempoGPSOn.Visible = True
                                .lblmmbTiempoGPSOnMin.Visible = True
                            End If

                            If CharAt(bits, 0) = "0" Then
                                ' Position 0 is worth 128. The on and off times have separate
                                ' bits, so 64 shows only the on time and 192 shows both.
                                .nudmmbTiempoGPSOff.Visible = False
                                .lblmmbTiempoGPSOff.Visible = False
                                .lblmmbTiempoGPSOffMin.Visible = False
                            Else
                                .nudmmbTiempoGPSOff.Visible = True
                                .lblmmbTiempoGPSOff.Visible = True
                                .lblmmbTiempoGPSOffMin.Visible = True
                            End If

                        End If

                        If trozos(7).Length > 0 Then
                            ' Field 7 uses every position except 6.
                            Dim bits As String
                            ' Every position except 6 is tested, so the full mask is 253
                            ' ("11111101"). A value of 2 in field 7 changes nothing.
                            bits = Convert.ToString(CInt(trozos(7)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 7) = "0" Then
                                ' Position 7 is worth 1. The numeric box, its caption and its unit
                                ' label switch together.
                                .nudmmbRadioBorneo.Visible = False
                                .lblmmbRadioBorneo.Visible = False
                                .lblmmbRadioBorneoM.Visible = False
                            Else
                                .nudmmbRadioBorneo.Visible = True
                                .lblmmbRadioBorneo.Visible = True
                                .lblmmbRadioBorneoM.Visible = True
                            End If

                            If CharAt(bits, 5) = "0" Then
                                ' Position 5 is worth 4, so field 7 = 4 shows only the GPS quality
                                ' pair.
                                .txtmmbMinCalidadGPS.Visible = False
                                .lblmmbMinCalidadGPS.Visible = False
                            Else
                                .txtmmbMinCalidadGPS.Visible = True
                                .lblmmbMinCalidadGPS.Visible = True
                            End If

                            If CharAt(bits, 4) = "0" Then
                                ' Position 4 is worth 8, so field 7 = 8 shows only the satellite
                                ' count pair.
                                .nudmmbMinCantidadSatelites.Visible = False
                                .lblmmbMinCantidadSatelites.Visible = False
                            Else
                                .nudmmbMinCantidadSatelites.Visible = True
                                .lblmmbMinCantidadSatelites.Visible = True
                            End If

                            ' Position 3 switches only cmbmmbDesviohorario; no label follows it.
                            If CharAt(bits, 3) = "0" Then
                                ' Position 3 is worth 16. With 16 set and 32 clear, the offset
                                ' combo shows while the hours box beside it is hidden.
                                .cmbmmbDesviohorario.Visible = False
                            Else
                                .cmbmmbDesviohorario.Visible = True
                            End If

                            If CharAt(bits, 2) = "0" Then
                                ' Position 2 is worth 32. Label167 follows this bit as well, so it
                                ' appears and vanishes with the hours box.
                                .nudmmbDesvioHoras.Visible = False
                                .lblmmbDesvioHoras.Visible = False
                                .Label167.Visible = False
                            Else
                                .nudmmbDesvioHoras.Visible = True
                                .lblmmbDesvioHoras.Visible = True
                                .Label167.Visible = True
                            End If

                            ' Position 1 switches only nudmmbDesvioMinutos. The captions for this
                            ' setting follow position 2.
                            If CharAt(bits, 1) = "0" Then
                                ' Position 1 is worth 64. With 64 set and 32 clear, the minutes
                                ' box shows while the hours box and its captions are hidden.
                                .nudmmbDesvioMinutos.Visible = False
                            Else
                                .nudmmbDesvioMinutos.Visible = True
                            End If

                            If CharAt(bits, 0) = "0" Then
                                ' Position 0 is worth 128. The matching month combo for the other
                                ' direction is read from field 8, position 7.
                                .cmbmmbMesAdelantoHora.Visible = False
                                .lblmmbMesAdelantoHora.Visible = False
                            Else
                                .cmbmmbMesAdelantoHora.Visible = True
                                .lblmmbMesAdelantoHora.Visible = True
                            End If
                        End If

                        If trozos(8).Length > 0 Then
                            ' Field 8 uses positions 7, 6, 5, 3, 2 and 0. Output 7's configuration
                            ' is at position 0, but its time box is read from field 9, position 6,
                            ' so output 7 is split across two fields.
                            Dim bits As String
                            ' The tested positions add up to 183 ("10110111"). Positions 4 and 1
                            ' are not read, so 8 and 64 change nothing here.
                            bits = Convert.ToString(CInt(trozos(8)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 7) = "0" Then
                                ' Position 7 is worth 1. This month combo pairs with
                                ' cmbmmbMesAdelantoHora from field 7, position 0, so showing both
                                ' takes 128 in field 7 and 1 in field 8.
                                .cmbmmbMesAtrasoHora.Visible = False
                                .lblmmbMesAtrasoHora.Visible = False
                            Else
                                .cmbmmbMesAtrasoHora.Visible = True
                                .lblmmbMesAtrasoHora.Visible = True
                            End If

                            If CharAt(bits, 6) = "0" Then
                                ' Positions 6 and 5 are worth 2 and 4, so field 8 = 6 shows output
                                ' 5 completely.
                                .cmbmmbConfSalida5.Visible = False
                                .lblmmbConfSalida5.Visible = False
                            Else
                                .cmbmmbConfSalida5.Visible = True
                                .lblmmbConfSalida5.Visible = True
                            End If

                            If CharAt(bits, 5) = "0" Then
                                .txtmmbTmpSal5.Visible = False
                                .lblmmbTmpSal5.Visible = False
                                .lblmmbTmpSal5Seg.Visible = False
                            Else
                                .txtmmbTmpSal5.Visible = True
                                .lblmmbTmpSal5.Visible = True
                                .lblmmbTmpSal5Seg.Visible = True
                            End If

                            If CharAt(bits, 3) = "0" Then
                                ' Positions 3 and 2 are worth 16 and 32, so field 8 = 48 shows
                                ' output 6 completely.
                                .cmbmmbConfSalida6.Visible = False
                                .lblmmbConfSalida6.Visible = False
                            Else
                                .cmbmmbConfSalida6.Visible = True
                                .lblmmbConfSalida6.Visible = True
                            End If

                            If CharAt(bits, 2) = "0" Then
                                .txtmmbTmpSal6.Visible = False
                                .lblmmbTmpSal6.Visible = False
                                .lblmmbTmpSal6Seg.Visible = False
                            Else
                                .txtmmbTmpSal6.Visible = True
                                .lblmmbTmpSal6.Visible = True
                                .lblmmbTmpSal6Seg.Visible = True
                            End If

                            If CharAt(bits, 0) = "0" Then
                                ' Position 0 is worth 128. Together with field 9 = 2, field 8 =
                                ' 128 shows output 7 completely.
                                .cmbmmbConfSalida7.Visible = False
                                .lblmmbConfSalida7.Visible = False
                            Else
                                .cmbmmbConfSalida7.Visible = True
                                .lblmmbConfSalida7.Visible = True
                            End If
                        End If

                        If trozos(9).Length > 0 Then
                            ' Field 9 uses positions 6, 5, 4, 2 and 1; positions 7, 3 and 0 are
                            ' not read.
                            Dim bits As String
                            ' The tested positions add up to 110 ("01101110"), the same layout as
                            ' field 5 of this part.
                            bits = Convert.ToString(CInt(trozos(9)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 6) = "0" Then
                                ' Position 6 is worth 2. If field 9 is empty, the output 7 time
                                ' box keeps its old state even when field 8 has just changed the
                                ' output 7 combo.
                                .txtmmbTmpSal7.Visible = False
                                .lblmmbTmpSal7.Visible = False
                                .lblmmbTmpSal7Seg.Visible = False
                            Else
                                .txtmmbTmpSal7.Visible = True
                                .lblmmbTmpSal7.Visible = True
                                .lblmmbTmpSal7Seg.Visible = True
                            End If

                            If CharAt(bits, 5) = "0" Then
                                ' Positions 5 and 4 are worth 4 and 8, so field 9 = 12 shows
                                ' output 8 completely.
                                .cmbmmbConfSalida8.Visible = False
                                .lblmmbConfSalida8.Visible = False
                            Else
                                .cmbmmbConfSalida8.Visible = True
                                .lblmmbConfSalida8.Visible = True
                            End If

                            If CharAt(bits, 4) = "0" Then
                                .txtmmbTmpSal8.Visible = False
                                .lblmmbTmpSal8.Visible = False
                                .lblmmbTmpSal8Seg.Visible = False
                            Else
                                .txtmmbTmpSal8.Visible = True
                                .lblmmbTmpSal8.Visible = True
                                .lblmmbTmpSal8Seg.Visible = True
                            End If

                            If CharAt(bits, 2) = "0" Then
                                ' Position 2 is worth 32. The caption for output 9 is Label365,
                                ' not a name built like the other output captions.
                                .cmbmmbConfSalida9.Visible = False
                                .Label365.Visible = False
                            Else
                                .cmbmmbConfSalida9.Visible = True
                                .Label365.Visible = True
                            End If

                            If CharAt(bits, 1) = "0" Then
                                ' Position 1 is worth 64, so field 9 = 96 shows output 9
                                ' completely.
                                .txtmmbTmpSal9.Visible = False
                                .lblmmbTmpSal9.Visible = False
                                .lblmmbTmpSal9Seg.Visible = False
                            Else
                                .txtmmbTmpSal9.Visible = True
                                .lblmmbTmpSal9.Visible = True
                                .lblmmbTmpSal9Seg.Visible = True
                            End If
                        End If

                        ' An empty field 10 skips the power output pair, analog input 3 and both
                        ' Ethernet and NMEA pairs, leaving each as the last part 1 report left it.
                        If trozos(10).Length > 0 Then
                            ' Field 10 uses positions 7, 6, 4, 3, 1 and 0. The analog input 3
                            ' group and its alarm box take positions 4 and 3.
                            Dim bits As String
                            ' The tested positions add up to 219 ("11011011"), the same layout as
                            ' field 6 of this part.
                            bits = Convert.ToString(CInt(trozos(10)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 7) = "0" Then
                                ' Position 7 is worth 1 and position 6 is worth 2, so field 10 = 3
                                ' shows the power output combo and its time box.
                                .cmbmmbConfSalidaPot.Visible = False
                                .lblmmbConfSalidaPot.Visible = False
                            Else
                                .cmbmmbConfSalidaPot.Visible = True
                                .lblmmbConfSalidaPot.Visible = True
                            End If

                            If CharAt(bits, 6) = "0" Then
                                .txtmmbTmpSalPot.Visible = False
                                .lblmmbTmpSalPot.Visible = False
                                .lblmmbTmpSalPotSeg.Visible = False
                            Else
                                .txtmmbTmpSalPot.Visible = True
                                .lblmmbTmpSalPot.Visible = True
                                .lblmmbTmpSalPotSeg.Visible = True
                            End If

                            If CharAt(bits, 4) = "0" Then
                                ' Position 4 is worth 8 and position 3 is worth 16, so 24 shows
                                ' analog input 3 and its alarm box.
                                .rbnmmbEntradaAnal3_deshabilitada.Visible = False
                                .rbnmmbEntradaAnal3_Tension.Visible = False
                                .rbnmmbEntradaAnal3_Corriente.Visible = False
                                .chkPulsanteEntradaAnal3.Visible = False
                            Else
                                .rbnmmbEntradaAnal3_deshabilitada.Visible = True
                                .rbnmmbEntradaAnal3_Tension.Visible = True
                                .rbnmmbEntradaAnal3_Corriente.Visible = True
                                .chkPulsanteEntradaAnal3.Visible = True
                            End If

                            If CharAt(bits, 3) = "0" Then
                                .txtmmbEnt3_Alarma.Visible = False
                                .lbl_Alarma_A3.Visible = False
                            Else
                                .txtmmbEnt3_Alarma.Visible = True
                                .lbl_Alarma_A3.Visible = True
                            End If

                            ' Each of positions 1 and 0 switches a chkmmbEthernet box together
                            ' with its chkmmbNMEA box, so the two appear as a pair.
                            If CharAt(bits, 1) = "0" Then
                                ' Position 1 is worth 64 and position 0 is worth 128, so 192 shows
                                ' both Ethernet and NMEA pairs.
                                .chkmmbEthernet1.Visible = False
                                .chkmmbNMEA1.Visible = False
                            Else
                                .chkmmbEthernet1.Visible = True
                                .chkmmbNMEA1.Visible = True
                            End If

                            If CharAt(bits, 0) = "0" Then
                                .chkmmbEthernet2.Visible = False
                                .chkmmbNMEA2.Visible = False
                            Else
                                .chkmmbEthernet2.Visible = True
                                .chkmmbNMEA2.Visible = True
                            End If
                        End If

                        If trozos(11).Length > 0 Then
                            ' Field 11 uses positions 7, 6, 4, 3, 2 and 1; positions 5 and 0 are
                            ' not read.
                            Dim bits As String
                            ' The tested positions add up to 123 ("01111011"). Positions 5 and 0
                            ' are not read, so 4 and 128 change nothing here.
                            bits = Convert.ToString(CInt(trozos(11)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 7) = "0" Then
                                ' Position 7 is worth 1. The analog input 4 buttons use
                                ' rbnmmbEntradaAnal4_Deshabilitada with a capital D, unlike inputs
                                ' 1 to 3.
                                .rbnmmbEntradaAnal4_Deshabilitada.Visible = False
                                .rbnmmbEntradaAnal4_Tension.Visible = False
                                .rbnmmbEntradaAnal4_Corriente.Visible = False
                                .chkPulsanteEntradaAnal4.Visible = False
                            Else
                                .rbnmmbEntradaAnal4_Deshabilitada.Visible = True
                                .rbnmmbEntradaAnal4_Tension.Visible = True
                                .rbnmmbEntradaAnal4_Corriente.Visible = True
                                .chkPulsanteEntradaAnal4.Visible = True
                            End If

                            If CharAt(bits, 6) = "0" Then
                                ' Position 6 is worth 2, so field 11 = 3 shows analog input 4 and
                                ' its alarm box together.
                                .txtmmbEnt4_Alarma.Visible = False
                                .lbl_Alarma_A4.Visible = False
                            Else
                                .txtmmbEnt4_Alarma.Visible = True
                                .lbl_Alarma_A4.Visible = True
                            End If

                            If CharAt(bits, 4) = "0" Then
                                ' Position 4 is worth 8 and position 3 is worth 16. Each switches
                                ' one Ethernet and NMEA pair, for the LAN and the Iridium pairs in
                                ' that order.
                                .chkmmbEthernet_LAN.Visible = False
                                .chkmmbNMEA_LAN.Visible = False
                            Else
                                .chkmmbEthernet_LAN.Visible = True
                                .chkmmbNMEA_LAN.Visible = True
                            End If

                            If CharAt(bits, 3) = "0" Then
                                .chkmmbEthernet_Iridium.Visible = False
                                .chkmmbNMEA_Iridium.Visible = False
                            Else
                                .chkmmbEthernet_Iridium.Visible = True
                                .chkmmbNMEA_Iridium.Visible = True
                            End If

                            If CharAt(bits, 2) = "0" Then
                                ' Position 2 is worth 32 and position 1 is worth 64, so 96 shows
                                ' analog input 5 and its alarm box.
                                .rbnmmbEntradaAnal5_Deshabilitada.Visible = False
                                .rbnmmbEntradaAnal5_Tension.Visible = False
                                .rbnmmbEntradaAnal5_Corriente.Visible = False
                                .chkPulsanteEntradaAnal5.Visible = False
                            Else
                                .rbnmmbEntradaAnal5_Deshabilitada.Visible = True
                                .rbnmmbEntradaAnal5_Tension.Visible = True
                                .rbnmmbEntradaAnal5_Corriente.Visible = True
                                .chkPulsanteEntradaAnal5.Visible = True
                            End If

                            If CharAt(bits, 1) = "0" Then
                                .txtmmbEnt5_Alarma.Visible = False
                                .lbl_Alarma_A5.Visible = False
                            Else
                                .txtmmbEnt5_Alarma.Visible = True
                                .lbl_Alarma_A5.Visible = True
                            End If
                        End If

                        ' Part 1 takes the analog input 6 controls from this field, while inputs 1
                        ' and 2 come from part 0 and inputs 3 to 5 from fields 10 and 11 of this
                        ' part.
                        If trozos(12).Length > 0 Then
                            ' Field 12 uses every position except 3.
                            Dim bits As String
                            ' Every position except 3 is tested, so the full mask is 239
                            ' ("11101111"). A value of 16 in field 12 changes nothing.
                            bits = Convert.ToString(CInt(trozos(12)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 7) = "0" Then
                                ' Position 7 is worth 1. Three controls follow it, including the
                                ' minutes label.
                                .nudmmbResetIridiumSinRegistrar.Visible = False
                                .lblmmbResetIridiumSinRegistrar.Visible = False
                                .lblmmbResetIridiumSinRegistrarMin.Visible = False
                            Else
                                .nudmmbResetIridiumSinRegistrar.Visible = True
                                .lblmmbResetIridiumSinRegistrar.Visible = True
                                .lblmmbResetIridiumSinRegistrarMin.Visible = True
                            End If

                            If CharAt(bits, 6) = "0" Then
                                ' Position 6 is worth 2, so field 12 = 2 shows the daily message
                                ' limit pair alone.
                                .nudmmbMaxMensajesIridimDia.Visible = False
                                .lblmmbMaxMensajesIridimDia.Visible = False
                            Else
                                .nudmmbMaxMensajesIridimDia.Visible = True
                                .lblmmbMaxMensajesIridimDia.Visible = True
                            End If

                            If CharAt(bits, 5) = "0" Then
                                ' Position 5 is worth 4 and position 4 is worth 8, so 12 shows
                                ' analog input 6 and its alarm box.
                                .rbnmmbEntradaAnal6_Deshabilitada.Visible = False
                                .rbnmmbEntradaAnal6_Tension.Visible = False
                                .rbnmmbEntradaAnal6_Corriente.Visible = False
                                .chkPulsanteEntradaAnal6.Visible = False
                            Else
                                .rbnmmbEntradaAnal6_Deshabilitada.Visible = True
                                .rbnmmbEntradaAnal6_Tension.Visible = True
                                .rbnmmbEntradaAnal6_Corriente.Visible = True
                                .chkPulsanteEntradaAnal6.Visible = True
                            End If

                            If CharAt(bits, 4) = "0" Then
                                .txtmmbEnt6_Alarma.Visible = False
                                .lbl_Alarma_A6.Visible = False
                            Else
                                .txtmmbEnt6_Alarma.Visible = True
                                .lbl_Alarma_A6.Visible = True
                            End If

                            ' chkmmbDispositivosMETEO is also switched by part 0, field 5,
                            ' position 7. Whichever of the two parts is processed later decides
                            ' its final visibility.
                            If CharAt(bits, 2) = "0" Then
                                ' Position 2 is worth 32. Part 0 and part 1 both drive the METEO
                                ' box, so field 12 without that bit hides it here even when part 0
                                ' showed it.
                                .chkmmbDispositivosIridium.Visible = False
                                .chkmmbDispositivosMETEO.Visible = False
                            Else
                                .chkmmbDispositivosIridium.Visible = True
                                .chkmmbDispositivosMETEO.Visible = True
                            End If

                            If CharAt(bits, 1) = "0" Then
                                ' Position 1 is worth 64, so field 12 = 64 shows the Iridium port
                                ' pair alone.
                                .cmbmmbPuertoIridium.Visible = False
                                .lblmmbPuertoIridium.Visible = False
                            Else
                                .cmbmmbPuertoIridium.Visible = True
                                .lblmmbPuertoIridium.Visible = True
                            End If

                            If CharAt(bits, 0) = "0" Then
                                ' Position 0 is worth 128, so field 12 = 128 shows the MMSI number
                                ' pair alone.
                                .nudmmbNumeroMMSI.Visible = False
                                .lblmmbNumeroMMSI.Visible = False
                            Else
                                .nudmmbNumeroMMSI.Visible = True
                                .lblmmbNumeroMMSI.Visible = True
                            End If
                        End If

                        If trozos(13).Length > 0 Then
                            ' Field 13 uses positions 4, 3, 1 and 0; positions 7, 6, 5 and 2 are
                            ' not read.
                            Dim bits As String
                            ' The tested positions add up to 216 ("11011000"). Values below 8 set
                            ' only positions that are not tested, so they hide all four pairs.
                            bits = Convert.ToString(CInt(trozos(13)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 4) = "0" Then
                                ' Position 4 is worth 8 and position 3 is worth 16, so 24 shows
                                ' the channel and DAC pairs.
                                .cmbmmbCanalAis.Visible = False
                                .lblmmbCanalAis.Visible = False
                            Else
                                .cmbmmbCanalAis.Visible = True
                                .lblmmbCanalAis.Visible = True
                            End If

                            If CharAt(bits, 3) = "0" Then
                                .nudmmbDAC.Visible = False
                                .lblmmbDAC.Visible = False
                            Else
                                .nudmmbDAC.Visible = True
                                .lblmmbDAC.Visible = True
                            End If

                            If CharAt(bits, 1) = "0" Then
                                ' Position 1 is worth 64. The box switched here is nudnudmmbFI,
                                ' with the prefix doubled, while its caption is lblmmbFI.
                                .nudnudmmbFI.Visible = False
                                .lblmmbFI.Visible = False
                            Else
                                .nudnudmmbFI.Visible = True
                                .lblmmbFI.Visible = True
                            End If

                            If CharAt(bits, 0) = "0" Then
                                ' Position 0 is worth 128, so field 13 = 128 shows only the solar
                                ' panel current pair.
                                .cmbmmbCorrientePanelSolar.Visible = False
                                .lblmmbCorrientePanelSolar.Visible = False
                            Else
                                .cmbmmbCorrientePanelSolar.Visible = True
                                .lblmmbCorrientePanelSolar.Visible = True
                            End If
                        End If

                        If trozos(14).Length > 0 Then
                            ' Field 14 uses positions 7, 6, 4, 2 and 0, each driving a control
                            ' with its caption, plus a unit label where one exists.
                            Dim bits As String
                            ' The tested positions add up to 171 ("10101011"). Positions 5, 3 and
                            ' 1 are not read.
                            bits = Convert.ToString(CInt(trozos(14)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 7) = "0" Then
                                ' Position 7 is worth 1 and position 6 is worth 2. The current
                                ' combo and the maximum current box are separate bits, so 3 shows
                                ' both.
                                .lblmmbCorrienteBaliza.Visible = False
                                .cmbmmbCorrienteBaliza.Visible = False
                            Else
                                .lblmmbCorrienteBaliza.Visible = True
                                .cmbmmbCorrienteBaliza.Visible = True
                            End If

                            If CharAt(bits, 6) = "0" Then
                                .txtmmbMaxCorrienteBaliza.Visible = False
                                .lblmmbMaxCorrienteBaliza.Visible = False
                                .lblmmbMaxCorrienteBalizaA.Visible = False
                            Else
                                .txtmmbMaxCorrienteBaliza.Visible = True
                                .lblmmbMaxCorrienteBaliza.Visible = True
                                .lblmmbMaxCorrienteBalizaA.Visible = True
                            End If

                            If CharAt(bits, 4) = "0" Then
                                ' Position 4 is worth 8. The text box, its caption and its unit
                                ' label switch together.
                                .txtmmbBuenFnoche.Visible = False
                                .lblmmbBuenFnoche.Visible = False
                                .lblmmbBuenFnocheA.Visible = False
                            Else
                                .txtmmbBuenFnoche.Visible = True
                                .lblmmbBuenFnoche.Visible = True
                                .lblmmbBuenFnocheA.Visible = True
                            End If

                            If CharAt(bits, 2) = "0" Then
                                ' Position 2 is worth 32, so field 14 = 32 shows only the minimum
                                ' night detection controls.
                                .txtmmbMinDetecNoche.Visible = False
                                .lblmmbMinDetecNoche.Visible = False
                                .lblmmbMinDetecNocheA.Visible = False
                            Else
                                .txtmmbMinDetecNoche.Visible = True
                                .lblmmbMinDetecNoche.Visible = True
                                .lblmmbMinDetecNocheA.Visible = True
                            End If

                            If CharAt(bits, 0) = "0" Then
                                ' Position 0 is worth 128, so field 14 = 128 shows only the day
                                ' detection time controls.
                                .nudmmbTmpDetectDia.Visible = False
                                .lblmmbTmpDetectDia.Visible = False
                                .lblmmbTmpDetectDiaS.Visible = False
                            Else
                                .nudmmbTmpDetectDia.Visible = True
                                .lblmmbTmpDetectDia.Visible = True
                                .lblmmbTmpDetectDiaS.Visible = True
                            End If
                        End If

                        If trozos(15).Length > 0 Then
                            ' Field 15 uses every position except 2. Positions 1 and 0 switch
                            ' nudmmbGradosLatitud and nudmmbMinutosLatitud, and
                            ' nudmmbMilesMinutosLatitud continues in field 16, position 7.
                            Dim bits As String
                            ' Every position except 2 is tested, so the full mask is 223
                            ' ("11011111"). A value of 32 in field 15 changes nothing.
                            bits = Convert.ToString(CInt(trozos(15)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 7) = "0" Then
                                ' Positions 7 and 6 are worth 1 and 2 and switch the two
                                ' cmbmmbRaconAis combos independently, so 3 shows both.
                                .cmbmmbRaconAis1.Visible = False
                                .lblmmbRaconAis1.Visible = False
                            Else
                                .cmbmmbRaconAis1.Visible = True
                                .lblmmbRaconAis1.Visible = True
                            End If

                            If CharAt(bits, 6) = "0" Then
                                .cmbmmbRaconAis2.Visible = False
                                .lblmmbRaconAis2.Visible = False
                            Else
                                .cmbmmbRaconAis2.Visible = True
                                .lblmmbRaconAis2.Visible = True
                            End If

                            If CharAt(bits, 5) = "0" Then
                                ' Position 5 is worth 4, so field 15 = 4 shows only the AIS
                                ' transmit period pair.
                                .nudmmbPeriodoTXAis.Visible = False
                                .lblmmbPeriodoTXAis.Visible = False
                            Else
                                .nudmmbPeriodoTXAis.Visible = True
                                .lblmmbPeriodoTXAis.Visible = True
                            End If

                            If CharAt(bits, 4) = "0" Then
                                ' Position 4 is worth 8. The numeric box, its caption and its
                                ' minutes label switch together.
                                .nudMinInterrogacionMF12.Visible = False
                                .lblMinInterrogacionMF12.Visible = False
                                .lblMinInterrogacionMF12Min.Visible = False
                            Else
                                .nudMinInterrogacionMF12.Visible = True
                                .lblMinInterrogacionMF12.Visible = True
                                .lblMinInterrogacionMF12Min.Visible = True
                            End If

                            If CharAt(bits, 3) = "0" Then
                                ' Position 3 is worth 16. The three controls of the maximum
                                ' distance variation setting follow it.
                                .nudmmbMaximaVariacionDist.Visible = False
                                .lblmmbMaximaVariacionDistM.Visible = False
                                .lblmmbMaximaVariacionDist.Visible = False
                            Else
                                .nudmmbMaximaVariacionDist.Visible = True
                                .lblmmbMaximaVariacionDistM.Visible = True
                                .lblmmbMaximaVariacionDist.Visible = True
                            End If

                            If CharAt(bits, 1) = "0" Then
                                ' Position 1 is worth 64. The latitude caption and its degree
                                ' label follow this bit.
                                .lblmmbGradosLatitud.Visible = False
                                .lblmmbGradosLatitudG.Visible = False
                                .nudmmbGradosLatitud.Visible = False
                            Else
                                .lblmmbGradosLatitud.Visible = True
                                .lblmmbGradosLatitudG.Visible = True
                                .nudmmbGradosLatitud.Visible = True
                            End If

                            ' Only the numeric box follows position 0; the latitude captions
                            ' belong to position 1.
                            If CharAt(bits, 0) = "0" Then
                                ' Position 0 is worth 128. With 64 clear and 128 set, the minutes
                                ' box shows without the latitude captions.
                                .nudmmbMinutosLatitud.Visible = False
                            Else
                                .nudmmbMinutosLatitud.Visible = True
                            End If
                        End If

                        If trozos(16).Length > 0 Then
                            ' Field 16 uses positions 7, 5, 4, 3, 2 and 0. The longitude boxes
                            ' after position 4 have no labels of their own and rely on the
                            ' captions switched at position 4.
                            Dim bits As String
                            ' The tested positions add up to 189 ("10111101"). A fully shown
                            ' latitude needs field 15 with 192 set and field 16 with 1 and 4 set,
                            ' across two fields.
                            bits = Convert.ToString(CInt(trozos(16)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 7) = "0" Then
                                ' Position 7 is worth 1, completing the latitude boxes started in
                                ' field 15.
                                .nudmmbMilesMinutosLatitud.Visible = False
                            Else
                                .nudmmbMilesMinutosLatitud.Visible = True
                            End If

                            If CharAt(bits, 5) = "0" Then
                                ' Position 5 is worth 4. cmbmmbN_S_Teorica has no caption switched
                                ' with it here.
                                .cmbmmbN_S_Teorica.Visible = False
                            Else
                                .cmbmmbN_S_Teorica.Visible = True
                            End If

                            If CharAt(bits, 4) = "0" Then
                                ' Position 4 is worth 8. The longitude caption and degree label
                                ' follow this bit only.
                                .nudmmbGradosLongitud.Visible = False
                                .lblmmbGradosLongitud.Visible = False
                                .lblmmbGradosLongitudG.Visible = False
                            Else
                                .nudmmbGradosLongitud.Visible = True
                                .lblmmbGradosLongitud.Visible = True
                                .lblmmbGradosLongitudG.Visible = True
                            End If

                            If CharAt(bits, 3) = "0" Then
                                ' Position 3 is worth 16, so 8 plus 16 shows the degrees and
                                ' minutes of longitude with their captions.
                                .nudmmbMinutosLongitud.Visible = False
                            Else
                                .nudmmbMinutosLongitud.Visible = True
                            End If

                            If CharAt(bits, 2) = "0" Then
                                ' Position 2 is worth 32. The thousandths box has no caption of
                                ' its own in this block.
                                .nudmmbMilesMinutosLongitud.Visible = False
                            Else
                                .nudmmbMilesMinutosLongitud.Visible = True
                            End If

                            If CharAt(bits, 0) = "0" Then
                                ' Position 0 is worth 128. A fully shown longitude needs
                                ' 8+16+32+128 = 184 in field 16.
                                .cmbmmbE_O_Teorica.Visible = False
                            Else
                                .cmbmmbE_O_Teorica.Visible = True
                            End If
                        End If

                        If trozos(17).Length > 0 Then
                            ' Fields 17 and 19 each use only position 7. Field 18 is skipped in
                            ' this part.
                            Dim bits As String
                            ' Field 17 = 1 shows the first control centre pair for GSM1, and any
                            ' even value hides it.
                            bits = Convert.ToString(CInt(trozos(17)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 7) = "0" Then
                                .txtmmbCentroControl1GSM1.Visible = False
                                .lblmmbCentroControl1GSM1.Visible = False
                            Else
                                .txtmmbCentroControl1GSM1.Visible = True
                                .lblmmbCentroControl1GSM1.Visible = True
                            End If
                        End If

                        ' Like field 17, an empty field 19 leaves its pair as it was, and only its
                        ' lowest bit matters.
                        If trozos(19).Length > 0 Then
                            Dim bits As String
                            ' Position 7 is worth 1, so any odd field 19 shows the second control
                            ' centre pair for GSM1.
                            bits = Convert.ToString(CInt(trozos(19)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 7) = "0" Then
                                .lblmmbCentroControl2GSM1.Visible = False
                                .txtmmbCentroControl2GSM1.Visible = False
                            Else
                                .lblmmbCentroControl2GSM1.Visible = True
                                .txtmmbCentroControl2GSM1.Visible = True
                            End If
                        End If

                        If trozos(21).Length > 0 Then
                            ' Field 21 uses positions 7, 5, 1 and 0. Position 1 covers
                            ' chkmmbAutobanda2 and all five band boxes of the second set at once.
                            Dim bits As String
                            ' The tested positions add up to 197 ("11000101"). Positions 6, 4, 3
                            ' and 2 are not read.
                            bits = Convert.ToString(CInt(trozos(21)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 7) = "0" Then
                                ' Position 7 is worth 1 and position 5 below is worth 4, so 5
                                ' shows the PIN2 and PUK2 pairs.
                                .nudmmbPIN2.Visible = False
                                .lblmmbPIN2.Visible = False
                            Else
                                .nudmmbPIN2.Visible = True
                                .lblmmbPIN2.Visible = True
                            End If

                            If CharAt(bits, 5) = "0" Then
                                .lblmmbPUK2.Visible = False
                                .nudmmbPUK2.Visible = False
                            Else
                                .lblmmbPUK2.Visible = True
                                .nudmmbPUK2.Visible = True
                            End If

                            If CharAt(bits, 1) = "0" Then
                                ' Position 1 is worth 64. The first set of band boxes comes from
                                ' part 0, field 9, position 5.
                                .chkmmbAutobanda2.Visible = False
                                .chkmmbPCS1900_2.Visible = False
                                .chkmmbPCS1800_2.Visible = False
                                .chkmmbDCS1800_2.Visible = False
                                .chkmmbGSM900_2.Visible = False
                                .chkmmbGSM850_2.Visible = False
                            Else
                                .chkmmbAutobanda2.Visible = True
                                .chkmmbPCS1900_2.Visible = True
                                .chkmmbPCS1800_2.Visible = True
                                .chkmmbDCS1800_2.Visible = True
                                .chkmmbGSM900_2.Visible = True
                                .chkmmbGSM850_2.Visible = True
                            End If

                            If CharAt(bits, 0) = "0" Then
                                ' Position 0 is worth 128. This is the first DNS address of the
                                ' second set; its second DNS address is read from field 22.
                                .txtmmbDNS1_a_2.Visible = False
                                .txtmmbDNS1_b_2.Visible = False
                                .txtmmbDNS1_c_2.Visible = False
                                .txtmmbDNS1_d_2.Visible = False
                                .lblmmbDNS1_2.Visible = False
                            Else
                                .txtmmbDNS1_a_2.Visible = True
                                .txtmmbDNS1_b_2.Visible = True
                                .txtmmbDNS1_c_2.Visible = True
                                .txtmmbDNS1_d_2.Visible = True
                                .lblmmbDNS1_2.Visible = True
                            End If
                        End If

                        If trozos(22).Length > 0 Then
                            ' Field 22 uses positions 4 and 0 only.
                            Dim bits As String
                            ' The tested positions add up to 136 ("10001000"). Values without 8 or
                            ' 128 hide both groups.
                            bits = Convert.ToString(CInt(trozos(22)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 4) = "0" Then
                                ' Position 4 is worth 8. The four octet boxes and the caption
                                ' switch together.
                                .txtmmbDNS2_a_2.Visible = False
                                .txtmmbDNS2_b_2.Visible = False
                                .txtmmbDNS2_c_2.Visible = False
                                .txtmmbDNS2_d_2.Visible = False
                                .lblmmbDNS2_2.Visible = False
                            Else
                                .txtmmbDNS2_a_2.Visible = True
                                .txtmmbDNS2_b_2.Visible = True
                                .txtmmbDNS2_c_2.Visible = True
                                .txtmmbDNS2_d_2.Visible = True
                                .lblmmbDNS2_2.Visible = True
                            End If

                            If CharAt(bits, 0) = "0" Then
                                ' Position 0 is worth 128, so field 22 = 128 shows only the APN2
                                ' pair.
                                .txtmmbAPN2.Visible = False
                                .lblmmbAPN2.Visible = False
                            Else
                                .txtmmbAPN2.Visible = True
                                .lblmmbAPN2.Visible = True
                            End If
                        End If

                        If trozos(27).Length > 0 Then
                            ' Fields 27, 31 and 35 each use a single position: 7, 6 and 5
                            ' respectively.
                            Dim bits As String
                            ' Field 27 = 1 shows the second GPRS user pair. Its first counterpart
                            ' is read by part 0 from field 16.
                            bits = Convert.ToString(CInt(trozos(27)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 7) = "0" Then
                                .txtmmbUsuarioGPRS2.Visible = False
                                .lblmmbUsuarioGPRS2.Visible = False
                            Else
                                .txtmmbUsuarioGPRS2.Visible = True
                                .lblmmbUsuarioGPRS2.Visible = True
                            End If
                        End If

                        If trozos(31).Length > 0 Then
                            Dim bits As String
                            ' Position 6 is worth 2, so field 31 = 2 shows the second GPRS
                            ' password pair and odd values alone do not.
                            bits = Convert.ToString(CInt(trozos(31)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 6) = "0" Then
                                .txtmmbClaveGPRS2.Visible = False
                                .lblmmbClaveGPRS2.Visible = False
                            Else
                                .txtmmbClaveGPRS2.Visible = True
                                .lblmmbClaveGPRS2.Visible = True
                            End If
                        End If

                        If trozos(35).Length > 0 Then
                            Dim bits As String
                            ' Position 5 is worth 4, so field 35 = 4 shows the second GPRS address
                            ' pair.
                            bits = Convert.ToString(CInt(trozos(35)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 5) = "0" Then
                                .txtmmbDireccionGPRS2.Visible = False
                                .lblmmbDireccionGPRS2.Visible = False
                            Else
                                .txtmmbDireccionGPRS2.Visible = True
                                .lblmmbDireccionGPRS2.Visible = True
                            End If
                        End If

                    ' Part 2 reads up to field 36, so it needs at least 37 fields. Fields 9, 11,
                    ' 14, 16, 18, 21, 23, 25, 28, 30, 32 and 35 are not read.
                    Case 2
                        ' Part 2 starts at field 7. Fields 5 and 6 are present in the report but
                        ' not read in this part.
                        If trozos(7).Length > 0 Then
                            ' Field 7 uses positions 4, 3, 1 and 0 for the second GPRS connection
                            ' settings.
                            Dim bits As String
                            ' The tested positions add up to 216 ("11011000"). Values below 8 hide
                            ' all four second-connection pairs.
                            bits = Convert.ToString(CInt(trozos(7)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 4) = "0" Then
                                ' Position 4 is worth 8 and position 3 is worth 16. These are the
                                ' second-connection counterparts of the pairs part 0 reads from
                                ' field 28.
                                .cmbmmbTipoConexionGRPS2.Visible = False
                                .lblmmbTipoConexionGRPS2.Visible = False
                            Else
                                .cmbmmbTipoConexionGRPS2.Visible = True
                                .lblmmbTipoConexionGRPS2.Visible = True
                            End If

                            If CharAt(bits, 3) = "0" Then
                                .nudmmbPuertoGPRS2.Visible = False
                                .lblmmbPuertoGPRS2.Visible = False
                            Else
                                .nudmmbPuertoGPRS2.Visible = True
                                .lblmmbPuertoGPRS2.Visible = True
                            End If

                            If CharAt(bits, 1) = "0" Then
                                ' Position 1 is worth 64 and position 0 is worth 128, matching
                                ' what part 0 reads from field 29, positions 6 and 5, for the
                                ' first connection.
                                .cmbmmbModoConexionGPRS2.Visible = False
                                .lblmmbModoConexionGPRS2.Visible = False
                            Else
                                .cmbmmbModoConexionGPRS2.Visible = True
                                .lblmmbModoConexionGPRS2.Visible = True
                            End If

                            If CharAt(bits, 0) = "0" Then
                                .nudmmbMinSinClienteGPRS2.Visible = False
                                .lblmmbMinSinClienteGPRS2.Visible = False
                                .lblmmbMinSinClienteGPRS2Min.Visible = False
                            Else
                                .nudmmbMinSinClienteGPRS2.Visible = True
                                .lblmmbMinSinClienteGPRS2.Visible = True
                                .lblmmbMinSinClienteGPRS2Min.Visible = True
                            End If
                        End If

                        If trozos(8).Length > 0 Then
                            ' Field 8 uses positions 7 and 6. Position 7 switches two check boxes
                            ' with no label of their own.
                            Dim bits As String
                            ' Field 8 = 3 shows both groups of this block, and 2 shows only the
                            ' control centre pair.
                            bits = Convert.ToString(CInt(trozos(8)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 7) = "0" Then
                                ' Position 7 is worth 1. The two AP check boxes switch together.
                                .chkmmbEntradaAP_Habilitada.Visible = False
                                .chkPulsanteEntradaAP.Visible = False
                            Else
                                .chkmmbEntradaAP_Habilitada.Visible = True
                                .chkPulsanteEntradaAP.Visible = True
                            End If

                            If CharAt(bits, 6) = "0" Then
                                ' Position 6 is worth 2, so an even field 8 of 2 shows the first
                                ' control centre pair for GSM2 alone.
                                .txtmmbCentroControl1GSM2.Visible = False
                                .lblmmbCentroControl1GSM2.Visible = False
                            Else
                                .txtmmbCentroControl1GSM2.Visible = True
                                .lblmmbCentroControl1GSM2.Visible = True
                            End If
                        End If

                        If trozos(10).Length > 0 Then
                            ' From here on, most blocks read one position of one field. The
                            ' position changes from field to field, with 6 at field 10, then 6, 0,
                            ' 2, 4 repeating from field 12, and 7 at field 34. A block copied to
                            ' another field must keep its own position.
                            Dim bits As String
                            ' Position 6 is worth 2, so field 10 = 2 shows the second control
                            ' centre pair for GSM2.
                            bits = Convert.ToString(CInt(trozos(10)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 6) = "0" Then
                                .txtmmbCentroControl2GSM2.Visible = False
                                .lblmmbCentroControl2GSM2.Visible = False
                            Else
                                .txtmmbCentroControl2GSM2.Visible = True
                                .lblmmbCentroControl2GSM2.Visible = True
                            End If
                        End If

                        If trozos(12).Length > 0 Then
                            Dim bits As String
                            ' Position 6 is worth 2, so field 12 = 2 shows the analog input 1
                            ' description pair.
                            bits = Convert.ToString(CInt(trozos(12)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 6) = "0" Then
                                .txtmmbDescripcionAnal1.Visible = False
                                .lblmmbDescripcionAnal1.Visible = False
                            Else
                                .txtmmbDescripcionAnal1.Visible = True
                                .lblmmbDescripcionAnal1.Visible = True
                            End If
                        End If

                        If trozos(13).Length > 0 Then
                            Dim bits As String
                            ' Position 0 is worth 128, so only values of 128 or more show this
                            ' pair; field 13 = 127 ("01111111") hides it.
                            bits = Convert.ToString(CInt(trozos(13)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 0) = "0" Then
                                .txtmmbDescripcionAnal2.Visible = False
                                .lblmmbDescripcionAnal2.Visible = False
                            Else
                                .txtmmbDescripcionAnal2.Visible = True
                                .lblmmbDescripcionAnal2.Visible = True
                            End If
                        End If

                        If trozos(15).Length > 0 Then
                            Dim bits As String
                            ' Position 2 is worth 32, so field 15 = 32 shows the analog input 3
                            ' description.
                            bits = Convert.ToString(CInt(trozos(15)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 2) = "0" Then
                                .txtmmbDescripcionAnal3.Visible = False
                                .lblmmbDescripcionAnal3.Visible = False
                            Else
                                .txtmmbDescripcionAnal3.Visible = True
                                .lblmmbDescripcionAnal3.Visible = True
                            End If
                        End If

                        If trozos(17).Length > 0 Then
                            Dim bits As String
                            ' Position 4 is worth 8, so field 17 = 8 shows the analog input 4
                            ' description.
                            bits = Convert.ToString(CInt(trozos(17)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 4) = "0" Then
                                .txtmmbDescripcionAnal4.Visible = False
                                .lblmmbDescripcionAnal4.Visible = False
                            Else
                                .txtmmbDescripcionAnal4.Visible = True
                                .lblmmbDescripcionAnal4.Visible = True
                            End If
                        End If

                        If trozos(19).Length > 0 Then
                            Dim bits As String
                            ' Position 6 is worth 2, so field 19 = 2 shows the analog input 5
                            ' description.
                            bits = Convert.ToString(CInt(trozos(19)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 6) = "0" Then
                                .txtmmbDescripcionAnal5.Visible = False
                                .lblmmbDescripcionAnal5.Visible = False
                            Else
                                .txtmmbDescripcionAnal5.Visible = True
                                .lblmmbDescripcionAnal5.Visible = True
                            End If
                        End If

                        If trozos(20).Length > 0 Then
                            Dim bits As String
                            ' Position 0 is worth 128, so field 20 = 128 shows the analog input 6
                            ' description.
                            bits = Convert.ToString(CInt(trozos(20)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 0) = "0" Then
                                .txtmmbDescripcionAnal6.Visible = False
                                .lblmmbDescripcionAnal6.Visible = False
                            Else
                                .txtmmbDescripcionAnal6.Visible = True
                                .lblmmbDescripcionAnal6.Visible = True
                            End If
                        End If

                        If trozos(22).Length > 0 Then
                            Dim bits As String
                            ' Position 2 is worth 32. From here the descriptions move to the
                            ' numbered entries, starting with Ex1.
                            bits = Convert.ToString(CInt(trozos(22)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 2) = "0" Then
                                .txtmmbDescripcionEx1.Visible = False
                                .lblmmbDescripcionEx1.Visible = False
                            Else
                                .txtmmbDescripcionEx1.Visible = True
                                .lblmmbDescripcionEx1.Visible = True
                            End If
                        End If

                        If trozos(24).Length > 0 Then
                            Dim bits As String
                            ' Position 4 is worth 8, so field 24 = 8 shows the Ex2 description.
                            bits = Convert.ToString(CInt(trozos(24)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 4) = "0" Then
                                .txtmmbDescripcionEx2.Visible = False
                                .lblmmbDescripcionEx2.Visible = False
                            Else
                                .txtmmbDescripcionEx2.Visible = True
                                .lblmmbDescripcionEx2.Visible = True
                            End If
                        End If

                        If trozos(26).Length > 0 Then
                            Dim bits As String
                            ' Position 6 is worth 2, so field 26 = 2 shows the Ex3 description.
                            bits = Convert.ToString(CInt(trozos(26)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 6) = "0" Then
                                .txtmmbDescripcionEx3.Visible = False
                                .lblmmbDescripcionEx3.Visible = False
                            Else
                                .txtmmbDescripcionEx3.Visible = True
                                .lblmmbDescripcionEx3.Visible = True
                            End If
                        End If

                        If trozos(27).Length > 0 Then
                            Dim bits As String
                            ' Position 0 is worth 128, so field 27 = 128 shows the Ex4
                            ' description.
                            bits = Convert.ToString(CInt(trozos(27)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 0) = "0" Then
                                .txtmmbDescripcionEx4.Visible = False
                                .lblmmbDescripcionEx4.Visible = False
                            Else
                                .txtmmbDescripcionEx4.Visible = True
                                .lblmmbDescripcionEx4.Visible = True
                            End If
                        End If

                        If trozos(29).Length > 0 Then
                            Dim bits As String
                            ' Position 2 is worth 32, so field 29 = 32 shows the Ex5 description.
                            bits = Convert.ToString(CInt(trozos(29)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 2) = "0" Then
                                .txtmmbDescripcionEx5.Visible = False
                                .lblmmbDescripcionEx5.Visible = False
                            Else
                                .txtmmbDescripcionEx5.Visible = True
                                .lblmmbDescripcionEx5.Visible = True
                            End If
                        End If

                        If trozos(31).Length > 0 Then
                            Dim bits As String
                            ' Position 4 is worth 8, so field 31 = 8 shows the Ex6 description.
                            bits = Convert.ToString(CInt(trozos(31)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 4) = "0" Then
                                .txtmmbDescripcionEx6.Visible = False
                                .lblmmbDescripcionEx6.Visible = False
                            Else
                                .txtmmbDescripcionEx6.Visible = True
                                .lblmmbDescripcionEx6.Visible = True
                            End If
                        End If

                        If trozos(33).Length > 0 Then
                            Dim bits As String
                            ' Position 6 is worth 2, so field 33 = 2 shows the Ex7 description.
                            bits = Convert.ToString(CInt(trozos(33)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 6) = "0" Then
                                .txtmmbDescripcionEx7.Visible = False
                                .lblmmbDescripcionEx7.Visible = False
                            Else
                                .txtmmbDescripcionEx7.Visible = True
                                .lblmmbDescripcionEx7.Visible = True
                            End If
                        End If

                        If trozos(34).Length > 0 Then
                            Dim bits As String
                            ' Position 7 is worth 1, which breaks the 6, 0, 2, 4 cycle. Field 34 =
                            ' 1 shows the Ex8 description.
                            bits = Convert.ToString(CInt(trozos(34)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 7) = "0" Then
                                .txtmmbDescripcionEx8.Visible = False
                                .lblmmbDescripcionEx8.Visible = False
                            Else
                                .txtmmbDescripcionEx8.Visible = True
                                .lblmmbDescripcionEx8.Visible = True
                            End If
                        End If

                        If trozos(36).Length > 0 Then
                            Dim bits As String
                            ' Position 2 is worth 32. The descriptions for Ex10 onward continue in
                            ' part 3, so Ex9 is the last entry described in this part.
                            bits = Convert.ToString(CInt(trozos(36)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 2) = "0" Then
                                .txtmmbDescripcionEx9.Visible = False
                                .lblmmbDescripcionEx9.Visible = False
                            Else
                                .txtmmbDescripcionEx9.Visible = True
                                .lblmmbDescripcionEx9.Visible = True
                            End If
                        End If
                    ' Part 3 reads up to field 36, so it needs at least 37 fields. Its description
                    ' blocks follow the cycle 4, 6, 0, 2 starting at field 6, and only field 36
                    ' holds more than one bit.
                    Case 3
                        ' Part 3 starts at field 6, and field 5 is present but not read. Fields 7,
                        ' 10, 12, 14, 17, 19, 21, 24, 26, 28, 31, 33 and 35 are skipped too.
                        If trozos(6).Length > 0 Then
                            Dim bits As String
                            ' Position 4 is worth 8, so field 6 = 8 shows the Ex10 description.
                            bits = Convert.ToString(CInt(trozos(6)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 4) = "0" Then
                                .txtmmbDescripcionEx10.Visible = False
                                .lblmmbDescripcionEx10.Visible = False
                            Else
                                .txtmmbDescripcionEx10.Visible = True
                                .lblmmbDescripcionEx10.Visible = True
                            End If
                        End If

                        If trozos(8).Length > 0 Then
                            Dim bits As String
                            ' Position 6 is worth 2, so field 8 = 2 shows the Ex11 description.
                            bits = Convert.ToString(CInt(trozos(8)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 6) = "0" Then
                                .txtmmbDescripcionEx11.Visible = False
                                .lblmmbDescripcionEx11.Visible = False
                            Else
                                .txtmmbDescripcionEx11.Visible = True
                                .lblmmbDescripcionEx11.Visible = True
                            End If
                        End If

                        If trozos(9).Length > 0 Then
                            Dim bits As String
                            ' Position 0 is worth 128, so field 9 = 128 shows the Ex12
                            ' description.
                            bits = Convert.ToString(CInt(trozos(9)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 0) = "0" Then
                                .txtmmbDescripcionEx12.Visible = False
                                .lblmmbDescripcionEx12.Visible = False
                            Else
                                .txtmmbDescripcionEx12.Visible = True
                                .lblmmbDescripcionEx12.Visible = True
                            End If
                        End If

                        If trozos(11).Length > 0 Then
                            Dim bits As String
                            ' Position 2 is worth 32, so field 11 = 32 shows the Ex13 description.
                            bits = Convert.ToString(CInt(trozos(11)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 2) = "0" Then
                                .txtmmbDescripcionEx13.Visible = False
                                .lblmmbDescripcionEx13.Visible = False
                            Else
                                .txtmmbDescripcionEx13.Visible = True
                                .lblmmbDescripcionEx13.Visible = True
                            End If
                        End If

                        If trozos(13).Length > 0 Then
                            Dim bits As String
                            ' Position 4 is worth 8, so field 13 = 8 shows the Ex14 description.
                            bits = Convert.ToString(CInt(trozos(13)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 4) = "0" Then
                                .txtmmbDescripcionEx14.Visible = False
                                .lblmmbDescripcionEx14.Visible = False
                            Else
                                .txtmmbDescripcionEx14.Visible = True
                                .lblmmbDescripcionEx14.Visible = True
                            End If
                        End If

                        If trozos(15).Length > 0 Then
                            Dim bits As String
                            ' Position 6 is worth 2, so field 15 = 2 shows the Ex15 description.
                            bits = Convert.ToString(CInt(trozos(15)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 6) = "0" Then
                                .txtmmbDescripcionEx15.Visible = False
                                .lblmmbDescripcionEx15.Visible = False
                            Else
                                .txtmmbDescripcionEx15.Visible = True
                                .lblmmbDescripcionEx15.Visible = True
                            End If
                        End If

                        If trozos(16).Length > 0 Then
                            Dim bits As String
                            ' Position 0 is worth 128, so field 16 = 128 shows the Ex16
                            ' description, the last numbered entry.
                            bits = Convert.ToString(CInt(trozos(16)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 0) = "0" Then
                                .txtmmbDescripcionEx16.Visible = False
                                .lblmmbDescripcionEx16.Visible = False
                            Else
                                .txtmmbDescripcionEx16.Visible = True
                                .lblmmbDescripcionEx16.Visible = True
                            End If
                        End If


                        If trozos(18).Length > 0 Then
                            Dim bits As String
                            ' Position 2 is worth 32. The output descriptions start here with Sal1
                            ' and continue the same 4, 6, 0, 2 cycle.
                            bits = Convert.ToString(CInt(trozos(18)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 2) = "0" Then
                                .txtmmbDescripcionSal1.Visible = False
                                .lblmmbDescripcionSal1.Visible = False
                            Else
                                .txtmmbDescripcionSal1.Visible = True
                                .lblmmbDescripcionSal1.Visible = True
                            End If
                        End If

                        If trozos(20).Length > 0 Then
                            Dim bits As String
                            ' Position 4 is worth 8, so field 20 = 8 shows the Sal2 description.
                            bits = Convert.ToString(CInt(trozos(20)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 4) = "0" Then
                                .txtmmbDescripcionSal2.Visible = False
                                .lblmmbDescripcionSal2.Visible = False
                            Else
                                .txtmmbDescripcionSal2.Visible = True
                                .lblmmbDescripcionSal2.Visible = True
                            End If
                        End If

                        If trozos(22).Length > 0 Then
                            Dim bits As String
                            ' Position 6 is worth 2, so field 22 = 2 shows the Sal3 description.
                            bits = Convert.ToString(CInt(trozos(22)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 6) = "0" Then
                                .txtmmbDescripcionSal3.Visible = False
                                .lblmmbDescripcionSal3.Visible = False
                            Else
                                .txtmmbDescripcionSal3.Visible = True
                                .lblmmbDescripcionSal3.Visible = True
                            End If
                        End If

                        If trozos(23).Length > 0 Then
                            Dim bits As String
                            ' Position 0 is worth 128, so field 23 = 128 shows the Sal4
                            ' description.
                            bits = Convert.ToString(CInt(trozos(23)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 0) = "0" Then
                                .txtmmbDescripcionSal4.Visible = False
                                .lblmmbDescripcionSal4.Visible = False
                            Else
                                .txtmmbDescripcionSal4.Visible = True
                                .lblmmbDescripcionSal4.Visible = True
                            End If
                        End If

                        If trozos(25).Length > 0 Then
                            Dim bits As String
                            ' Position 2 is worth 32, so field 25 = 32 shows the Sal5 description.
                            bits = Convert.ToString(CInt(trozos(25)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 2) = "0" Then
                                .txtmmbDescripcionSal5.Visible = False
                                .lblmmbDescripcionSal5.Visible = False
                            Else
                                .txtmmbDescripcionSal5.Visible = True
                                .lblmmbDescripcionSal5.Visible = True
                            End If
                        End If

                        If trozos(27).Length > 0 Then
                            Dim bits As String
                            ' Position 4 is worth 8, so field 27 = 8 shows the Sal6 description.
                            bits = Convert.ToString(CInt(trozos(27)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 4) = "0" Then
                                .txtmmbDescripcionSal6.Visible = False
                                .lblmmbDescripcionSal6.Visible = False
                            Else
                                .txtmmbDescripcionSal6.Visible = True
                                .lblmmbDescripcionSal6.Visible = True
                            End If
                        End If

                        If trozos(29).Length > 0 Then
                            Dim bits As String
                            ' Position 6 is worth 2, so field 29 = 2 shows the Sal7 description.
                            bits = Convert.ToString(CInt(trozos(29)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 6) = "0" Then
                                .txtmmbDescripcionSal7.Visible = False
                                .lblmmbDescripcionSal7.Visible = False
                            Else
                                .txtmmbDescripcionSal7.Visible = True
                                .lblmmbDescripcionSal7.Visible = True
                            End If
                        End If

                        If trozos(30).Length > 0 Then
                            Dim bits As String
                            ' Position 0 is worth 128, so field 30 = 128 shows the Sal8
                            ' description.
                            bits = Convert.ToString(CInt(trozos(30)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 0) = "0" Then
                                .txtmmbDescripcionSal8.Visible = False
                                .lblmmbDescripcionSal8.Visible = False
                            Else
                                .txtmmbDescripcionSal8.Visible = True
                                .lblmmbDescripcionSal8.Visible = True
                            End If
                        End If

                        If trozos(32).Length > 0 Then
                            Dim bits As String
                            ' Position 2 is worth 32, so field 32 = 32 shows the Sal9 description.
                            bits = Convert.ToString(CInt(trozos(32)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 2) = "0" Then
                                .txtmmbDescripcionSal9.Visible = False
                                .lblmmbDescripcionSal9.Visible = False
                            Else
                                .txtmmbDescripcionSal9.Visible = True
                                .lblmmbDescripcionSal9.Visible = True
                            End If
                        End If

                        If trozos(34).Length > 0 Then
                            Dim bits As String
                            ' Position 4 is worth 8. The power output description follows output 9
                            ' in the cycle.
                            bits = Convert.ToString(CInt(trozos(34)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 4) = "0" Then
                                .txtmmbDescripcionSalPot.Visible = False
                                .lblmmbDescripcionSalPot.Visible = False
                            Else
                                .txtmmbDescripcionSalPot.Visible = True
                                .lblmmbDescripcionSalPot.Visible = True
                            End If
                        End If

                        If trozos(36).Length > 0 Then
                            ' Field 36 uses positions 6, 5, 4, 3 and 1; positions 7, 2 and 0 are
                            ' not read.
                            Dim bits As String
                            ' The tested positions add up to 94 ("01011110"). Values 1, 32 and 128
                            ' set only positions that are not read.
                            bits = Convert.ToString(CInt(trozos(36)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 6) = "0" Then
                                ' Position 6 is worth 2, so field 36 = 2 shows only the device
                                ' pair.
                                .txtmmbDispositivo.Visible = False
                                .lblmmbDispositivo.Visible = False
                            Else
                                .txtmmbDispositivo.Visible = True
                                .lblmmbDispositivo.Visible = True
                            End If

                            If CharAt(bits, 5) = "0" Then
                                ' Position 5 is worth 4, so field 36 = 4 shows only the hardware
                                ' pair.
                                .txtmmbHardware.Visible = False
                                .lblmmbHardware.Visible = False
                            Else
                                .txtmmbHardware.Visible = True
                                .lblmmbHardware.Visible = True
                            End If

                            If CharAt(bits, 4) = "0" Then
                                ' Position 4 is worth 8, so field 36 = 8 shows only the firmware
                                ' pair.
                                .txtmmbFirmware.Visible = False
                                .lblmmbFirmware.Visible = False
                            Else
                                .txtmmbFirmware.Visible = True
                                .lblmmbFirmware.Visible = True
                            End If

                            If CharAt(bits, 3) = "0" Then
                                ' Position 3 is worth 16, so field 36 = 16 shows only the serial
                                ' number pair.
                                .txtmmbNumSerie.Visible = False
                                .lblmmbNumSerie.Visible = False
                            Else
                                .txtmmbNumSerie.Visible = True
                                .lblmmbNumSerie.Visible = True
                            End If

                            If CharAt(bits, 1) = "0" Then
                                ' Position 1 is worth 64, so field 36 = 64 shows only the
                                ' manufacturing date pair.
                                .txtmmbFechaFabricacion.Visible = False
                                .lblmmbFechaFabricacion.Visible = False
                            Else
                                .txtmmbFechaFabricacion.Visible = True
                                .lblmmbFechaFabricacion.Visible = True
                            End If
                        End If

                    ' Part 4 reads only up to field 20, so 21 fields are enough. Fields 14 to 17
                    ' are not read.
                    Case 4
                        ' Part 4 reads no index above 20, so fields 21 and beyond may be present
                        ' or absent without effect.
                        If trozos(5).Length > 0 Then
                            ' Field 5 uses positions 7, 6, 5 and 2; positions 4, 3, 1 and 0 are
                            ' not read.
                            Dim bits As String
                            ' The tested positions add up to 39 ("00100111"). Positions 4, 3, 1
                            ' and 0 are not read.
                            bits = Convert.ToString(CInt(trozos(5)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 7) = "0" Then
                                ' Position 7 is worth 1. Four controls follow it, including the
                                ' captions that also serve the minutes box.
                                .nudmmbHorasEnvioAutomIridium.Visible = False
                                .lblnudmmbHorasEnvioAutomIridium.Visible = False
                                .lblnudmmbHorasEnvioAutomIridiumPuntos.Visible = False
                                .lblnudmmbHorasEnvioAutomIridiumResp.Visible = False
                            Else
                                .nudmmbHorasEnvioAutomIridium.Visible = True
                                .lblnudmmbHorasEnvioAutomIridium.Visible = True
                                .lblnudmmbHorasEnvioAutomIridiumPuntos.Visible = True
                                .lblnudmmbHorasEnvioAutomIridiumResp.Visible = True
                            End If

                            ' Only the minutes box follows position 6. Its captions are switched
                            ' with the hours box at position 7, so hiding only position 7 leaves
                            ' the minutes box without captions.
                            If CharAt(bits, 6) = "0" Then
                                ' Position 6 is worth 2, so field 5 = 3 shows the hours box, the
                                ' minutes box and their shared captions.
                                .nudmmbMinutosEnvioAutomIridium.Visible = False
                            Else
                                .nudmmbMinutosEnvioAutomIridium.Visible = True
                            End If

                            If CharAt(bits, 5) = "0" Then
                                ' Position 5 is worth 4. The Anal1 FactorA box and both its labels
                                ' switch together.
                                .txtmmbAnal1FactorA.Visible = False
                                .lblmmbAnal1FactorX.Visible = False
                                .lblmmbAnal1Factor.Visible = False
                            Else
                                .txtmmbAnal1FactorA.Visible = True
                                .lblmmbAnal1FactorX.Visible = True
                                .lblmmbAnal1Factor.Visible = True
                            End If

                            ' The FactorB text box and cmbmmbSignoAnal1FactorB share one bit, so
                            ' neither appears without the other. The same pairing holds for every
                            ' FactorB below.
                            If CharAt(bits, 2) = "0" Then
                                ' Position 2 is worth 32, so field 5 = 36 shows both factors of
                                ' Anal1.
                                .txtmmbAnal1FactorB.Visible = False
                                .cmbmmbSignoAnal1FactorB.Visible = False
                            Else
                                .txtmmbAnal1FactorB.Visible = True
                                .cmbmmbSignoAnal1FactorB.Visible = True
                            End If
                        End If

                        If trozos(6).Length > 0 Then
                            ' Field 6 uses positions 7, 4 and 1. The FactorA and FactorB of one
                            ' input can fall in different fields, as with Anal3, whose FactorB is
                            ' in field 7.
                            Dim bits As String
                            ' The tested positions add up to 73 ("01001001"), every third position
                            ' counting down from 7.
                            bits = Convert.ToString(CInt(trozos(6)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 7) = "0" Then
                                ' Position 7 is worth 1. The Anal2 FactorA box and its two labels
                                ' switch together.
                                .txtmmbAnal2FactorA.Visible = False
                                .lblmmbAnal2FactorX.Visible = False
                                .lblmmbAnal2Factor.Visible = False
                            Else
                                .txtmmbAnal2FactorA.Visible = True
                                .lblmmbAnal2FactorX.Visible = True
                                .lblmmbAnal2Factor.Visible = True
                            End If

                            If CharAt(bits, 4) = "0" Then
                                ' Position 4 is worth 8, so field 6 = 9 shows both factors of
                                ' Anal2.
                                .txtmmbAnal2FactorB.Visible = False
                                .cmbmmbSignoAnal2FactorB.Visible = False
                            Else
                                .txtmmbAnal2FactorB.Visible = True
                                .cmbmmbSignoAnal2FactorB.Visible = True
                            End If

                            If CharAt(bits, 1) = "0" Then
                                ' Position 1 is worth 64. For Anal3 the caption is
                                ' lblmmbAnal3FactorA, while inputs 1, 2, 5 and 6 use a caption
                                ' without the trailing A.
                                .txtmmbAnal3FactorA.Visible = False
                                .lblmmbAnal3FactorA.Visible = False
                                .lblmmbAnal3FactorX.Visible = False
                            Else
                                .txtmmbAnal3FactorA.Visible = True
                                .lblmmbAnal3FactorA.Visible = True
                                .lblmmbAnal3FactorX.Visible = True
                            End If

                        End If

                        If trozos(7).Length > 0 Then
                            ' Field 7 uses positions 6, 3 and 0.
                            Dim bits As String
                            ' The tested positions add up to 146 ("10010010"). Positions 7, 5, 4,
                            ' 2 and 1 are not read.
                            bits = Convert.ToString(CInt(trozos(7)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 6) = "0" Then
                                ' Position 6 is worth 2. This completes Anal3, whose FactorA came
                                ' from field 6, position 1.
                                .txtmmbAnal3FactorB.Visible = False
                                .cmbmmbSignoAnal3FactorB.Visible = False
                            Else
                                .txtmmbAnal3FactorB.Visible = True
                                .cmbmmbSignoAnal3FactorB.Visible = True
                            End If

                            If CharAt(bits, 3) = "0" Then
                                ' Position 3 is worth 16. Anal4 keeps both factors in this field,
                                ' so 16 plus 128 shows all of Anal4.
                                .txtmmbAnal4FactorA.Visible = False
                                .lblmmbAnal4FactorA.Visible = False
                                .lblmmbAnal4FactorX.Visible = False
                            Else
                                .txtmmbAnal4FactorA.Visible = True
                                .lblmmbAnal4FactorA.Visible = True
                                .lblmmbAnal4FactorX.Visible = True
                            End If

                            If CharAt(bits, 0) = "0" Then
                                ' Position 0 is worth 128, so field 7 = 128 shows the Anal4
                                ' FactorB box and its sign combo alone.
                                .txtmmbAnal4FactorB.Visible = False
                                .cmbmmbSignoAnal4FactorB.Visible = False
                            Else
                                .txtmmbAnal4FactorB.Visible = True
                                .cmbmmbSignoAnal4FactorB.Visible = True
                            End If
                        End If

                        If trozos(8).Length > 0 Then
                            ' Field 8 uses positions 5 and 2 only.
                            Dim bits As String
                            ' The tested positions add up to 36 ("00100100"), and 4 and 32 show
                            ' FactorA and FactorB of Anal5 separately.
                            bits = Convert.ToString(CInt(trozos(8)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 5) = "0" Then
                                ' Position 5 is worth 4. The Anal5 FactorA box and its two labels
                                ' switch together.
                                .txtmmbAnal5FactorA.Visible = False
                                .lblmmbAnal5Factor.Visible = False
                                .lblmmbAnal5FactorX.Visible = False
                            Else
                                .txtmmbAnal5FactorA.Visible = True
                                .lblmmbAnal5Factor.Visible = True
                                .lblmmbAnal5FactorX.Visible = True
                            End If

                            If CharAt(bits, 2) = "0" Then
                                ' Position 2 is worth 32, so field 8 = 32 shows the Anal5 FactorB
                                ' box and its sign combo without FactorA.
                                .txtmmbAnal5FactorB.Visible = False
                                .cmbmmbSignoAnal5FactorB.Visible = False
                            Else
                                .txtmmbAnal5FactorB.Visible = True
                                .cmbmmbSignoAnal5FactorB.Visible = True
                            End If
                        End If

                        If trozos(9).Length > 0 Then
                            ' Field 9 uses positions 7, 4 and 1. The FactorB for APot follows in
                            ' field 10, position 6.
                            Dim bits As String
                            ' The tested positions add up to 73 ("01001001"), the same layout as
                            ' field 6.
                            bits = Convert.ToString(CInt(trozos(9)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 7) = "0" Then
                                ' Position 7 is worth 1. The Anal6 FactorA box and its two labels
                                ' switch together.
                                .txtmmbAnal6FactorA.Visible = False
                                .lblmmbAnal6Factor.Visible = False
                                .lblmmbAnal6FactorX.Visible = False
                            Else
                                .txtmmbAnal6FactorA.Visible = True
                                .lblmmbAnal6Factor.Visible = True
                                .lblmmbAnal6FactorX.Visible = True
                            End If

                            If CharAt(bits, 4) = "0" Then
                                ' Position 4 is worth 8, so field 9 = 9 shows both factors of
                                ' Anal6.
                                .txtmmbAnal6FactorB.Visible = False
                                .cmbmmbSignoAnal6FactorB.Visible = False
                            Else
                                .txtmmbAnal6FactorB.Visible = True
                                .cmbmmbSignoAnal6FactorB.Visible = True
                            End If

                            If CharAt(bits, 1) = "0" Then
                                ' Position 1 is worth 64. The caption lblmmbAPotFactorx ends in a
                                ' lowercase x.
                                .txtmmbAPotFactorA.Visible = False
                                .lblmmbAPotFactorx.Visible = False
                                .lblmmbAPotFactor.Visible = False
                            Else
                                .txtmmbAPotFactorA.Visible = True
                                .lblmmbAPotFactorx.Visible = True
                                .lblmmbAPotFactor.Visible = True
                            End If
                        End If

                        If trozos(10).Length > 0 Then
                            ' Field 10 uses position 6 only.
                            Dim bits As String
                            ' Position 6 is worth 2, so field 10 = 2 shows the APot FactorB box
                            ' and its sign combo.
                            bits = Convert.ToString(CInt(trozos(10)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 6) = "0" Then
                                .txtmmbAPotFactorB.Visible = False
                                .cmbmmbSignoAPotFactorB.Visible = False
                            Else
                                .txtmmbAPotFactorB.Visible = True
                                .cmbmmbSignoAPotFactorB.Visible = True
                            End If
                        End If

                        If trozos(11).Length > 0 Then
                            ' Field 11 uses positions 5 to 0; positions 7 and 6 are not read.
                            Dim bits As String
                            ' The tested positions add up to 252 ("11111100"), so values 0 to 3
                            ' hide all six groups.
                            bits = Convert.ToString(CInt(trozos(11)), 2).PadLeft(8, "0"c)

                            If CharAt(bits, 5) = "0" Then
                                ' Position 5 is worth 4, so field 11 = 4 shows only the port combo
                                ' and its label.
                                .cmbmmbPuertoAimar.Visible = False
                                .lblmmbPuertoAimar.Visible = False
                            Else
                                .cmbmmbPuertoAimar.Visible = True
                                .lblmmbPuertoAimar.Visible = True
                            End If

                            If CharAt(bits, 4) = "0" Then
                                ' Position 4 is worth 8, so field 11 = 8 shows only the report
                                ' frequency pair.
                                .nudmmbFrecuenciaTramaMMB02.Visible = False
                                .lblmmbFrecuenciaTramaMMB02.Visible = False
                            Else
                                .nudmmbFrecuenciaTramaMMB02.Visible = True
                                .lblmmbFrecuenciaTramaMMB02.Visible = True
                            End If

                            ' Position 3 is worth 16, so field 11 = 16 shows only the unit combo.
                            If CharAt(bits, 3) = "0" Then
                                ' No label is switched with cmbmmbUnidadAnalogicaPotencia.
                                .cmbmmbUnidadAnalogicaPotencia.Visible = False
                            Else
                                .cmbmmbUnidadAnalogicaPotencia.Visible = True
                            End If

                            If CharAt(bits, 2) = "0" Then
                                ' Position 2 is worth 32. This power combo is separate from
                                ' cmbmmbPotenciaRadio, which part 0 switches from field 7.
                                .cmbmmbPotenciaRadioCraft.Visible = False
                                .lblmmbPotenciaRadioCraft.Visible = False
                            Else
                                .cmbmmbPotenciaRadioCraft.Visible = True
                                .lblmmbPotenciaRadioCraft.Visible = True
                            End If

                            If CharAt(bits, 1) = "0" Then
                                ' Position 1 is worth 64. Numbers 1 and 2 come from this field and
                                ' numbers 3 to 10 from field 12.
                                .lblmmbBalizaHija1.Visible = False
                                .nudmmbBalizaHija1.Visible = False
                            Else
                                .lblmmbBalizaHija1.Visible = True
                                .nudmmbBalizaHija1.Visible = True
                            End If

                            If CharAt(bits, 0) = "0" Then
                                ' Position 0 is worth 128, so field 11 = 192 shows the first two
                                ' numbered boxes with their labels.
                                .lblmmbBalizaHija2.Visible = False
                                .nudmmbBalizaHija2.Visible = False
                            Else
                                .lblmmbBalizaHija2.Visible = True
                                .nudmmbBalizaHija2.Visible = True
                            End If
                        End If

                        If trozos(12).Length > 0 Then
                            ' Field 12 uses all eight positions, one for each nudmmbBalizaHija
                            ' control from 3 to 10. Numbers 1 and 2 come from field 11, positions
                            ' 1 and 0.
                            Dim bits As String
                            ' All positions are tested, so 255 shows numbers 3 to 10 and 0 hides
                            ' them all. Position 7 maps to number 3 and position 0 to number 10,
                            ' so 1 shows only number 3 and 128 only number 10.
                            bits = Convert.ToString(CInt(trozos(12)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 7) = "0" Then
                                .lblmmbBalizaHija3.Visible = False
                                .nudmmbBalizaHija3.Visible = False
                            Else
                                .lblmmbBalizaHija3.Visible = True
                                .nudmmbBalizaHija3.Visible = True
                            End If

                            If CharAt(bits, 6) = "0" Then
                                .lblmmbBalizaHija4.Visible = False
                                .nudmmbBalizaHija4.Visible = False
                            Else
                                .lblmmbBalizaHija4.Visible = True
                                .nudmmbBalizaHija4.Visible = True
                            End If

                            If CharAt(bits, 5) = "0" Then
                                .lblmmbBalizaHija5.Visible = False
                                .nudmmbBalizaHija5.Visible = False
                            Else
                                .lblmmbBalizaHija5.Visible = True
                                .nudmmbBalizaHija5.Visible = True
                            End If

                            If CharAt(bits, 4) = "0" Then
                                .lblmmbBalizaHija6.Visible = False
                                .nudmmbBalizaHija6.Visible = False
                            Else
                                .lblmmbBalizaHija6.Visible = True
                                .nudmmbBalizaHija6.Visible = True
                            End If

                            ' Position 3 is worth 16, so field 12 = 16 shows only number 7.
                            If CharAt(bits, 3) = "0" Then
                                .lblmmbBalizaHija7.Visible = False
                                .nudmmbBalizaHija7.Visible = False
                            Else
                                .lblmmbBalizaHija7.Visible = True
                                .nudmmbBalizaHija7.Visible = True
                            End If

                            If CharAt(bits, 2) = "0" Then
                                .lblmmbBalizaHija8.Visible = False
                                .nudmmbBalizaHija8.Visible = False
                            Else
                                .lblmmbBalizaHija8.Visible = True
                                .nudmmbBalizaHija8.Visible = True
                            End If

                            If CharAt(bits, 1) = "0" Then
                                .lblmmbBalizaHija9.Visible = False
                                .nudmmbBalizaHija9.Visible = False
                            Else
                                .lblmmbBalizaHija9.Visible = True
                                .nudmmbBalizaHija9.Visible = True
                            End If

                            If CharAt(bits, 0) = "0" Then
                                .lblmmbBalizaHija10.Visible = False
                                .nudmmbBalizaHija10.Visible = False
                            Else
                                .lblmmbBalizaHija10.Visible = True
                                .nudmmbBalizaHija10.Visible = True
                            End If
                        End If

                        If trozos(13).Length > 0 Then
                            ' Field 13 uses position 7 only.
                            Dim bits As String
                            ' Field 13 = 1 shows the three radiomodem delay controls, and any even
                            ' value hides them.
                            bits = Convert.ToString(CInt(trozos(13)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 7) = "0" Then
                                .txtmmbRetardoRespuestaRadiomodem.Visible = False
                                .lblmmbRetardoRespuestaRadiomodem.Visible = False
                                .lblmmbRetardoRespuestaRadiomodemS.Visible = False
                            Else
                                .txtmmbRetardoRespuestaRadiomodem.Visible = True
                                .lblmmbRetardoRespuestaRadiomodem.Visible = True
                                .lblmmbRetardoRespuestaRadiomodemS.Visible = True
                            End If
                        End If

                        If trozos(18).Length > 0 Then
                            ' Field 18 uses positions 4, 2 and 0 for the first three minimum
                            ' boxes. The remaining four follow in field 19.
                            Dim bits As String
                            ' The tested positions add up to 168 ("10101000"). Field 18 holds the
                            ' first three minimum boxes.
                            bits = Convert.ToString(CInt(trozos(18)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 4) = "0" Then
                                ' Position 4 is worth 8, so field 18 = 8 shows only the Anal1
                                ' minimum pair.
                                .txtmmbMinimaAnal1.Visible = False
                                .lblmmbMinimaAnal1.Visible = False
                            Else
                                .txtmmbMinimaAnal1.Visible = True
                                .lblmmbMinimaAnal1.Visible = True
                            End If

                            If CharAt(bits, 2) = "0" Then
                                ' Position 2 is worth 32, so field 18 = 32 shows only the Anal2
                                ' minimum pair.
                                .txtmmbMinimaAnal2.Visible = False
                                .lblmmbMinimaAnal2.Visible = False
                            Else
                                .txtmmbMinimaAnal2.Visible = True
                                .lblmmbMinimaAnal2.Visible = True
                            End If

                            If CharAt(bits, 0) = "0" Then
                                ' Position 0 is worth 128, so field 18 = 128 shows only the Anal3
                                ' minimum pair.
                                .txtmmbMinimaAnal3.Visible = False
                                .lblmmbMinimaAnal3.Visible = False
                            Else
                                .txtmmbMinimaAnal3.Visible = True
                                .lblmmbMinimaAnal3.Visible = True
                            End If
                        End If

                        If trozos(19).Length > 0 Then
                            ' Field 19 uses positions 6, 4, 2 and 0.
                            Dim bits As String
                            ' The tested positions add up to 170 ("10101010"), so 85 ("01010101")
                            ' hides all four pairs.
                            bits = Convert.ToString(CInt(trozos(19)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 6) = "0" Then
                                ' Position 6 is worth 2, so field 19 = 2 shows only the Anal4
                                ' minimum pair.
                                .txtmmbMinimaAnal4.Visible = False
                                .lblmmbMinimaAnal4.Visible = False
                            Else
                                .txtmmbMinimaAnal4.Visible = True
                                .lblmmbMinimaAnal4.Visible = True
                            End If

                            If CharAt(bits, 4) = "0" Then
                                ' Position 4 is worth 8, so field 19 = 8 shows only the Anal5
                                ' minimum pair.
                                .txtmmbMinimaAnal5.Visible = False
                                .lblmmbMinimaAnal5.Visible = False
                            Else
                                .txtmmbMinimaAnal5.Visible = True
                                .lblmmbMinimaAnal5.Visible = True
                            End If

                            If CharAt(bits, 2) = "0" Then
                                ' Position 2 is worth 32, so field 19 = 32 shows only the Anal6
                                ' minimum pair.
                                .txtmmbMinimaAnal6.Visible = False
                                .lblmmbMinimaAnal6.Visible = False
                            Else
                                .txtmmbMinimaAnal6.Visible = True
                                .lblmmbMinimaAnal6.Visible = True
                            End If

                            If CharAt(bits, 0) = "0" Then
                                ' Position 0 is worth 128, so field 19 = 128 shows only the AP
                                ' minimum pair.
                                .txtmmbMinimaAnalAP.Visible = False
                                .lblmmbMinimaAnalAP.Visible = False
                            Else
                                .txtmmbMinimaAnalAP.Visible = True
                                .lblmmbMinimaAnalAP.Visible = True
                            End If
                        End If

                        If trozos(20).Length > 0 Then
                            ' Field 20 is the last field read by part 4 and uses positions 7 and
                            ' 6.
                            Dim bits As String
                            ' Field 20 = 3 shows both groups, 1 only the LAN message frequency
                            ' group and 2 only the maximum time group.
                            bits = Convert.ToString(CInt(trozos(20)), 2).PadLeft(8, "0"c)
                            If CharAt(bits, 7) = "0" Then
                                ' Position 7 is worth 1. The numeric box, its caption and its unit
                                ' label switch together.
                                .nudmmbLanFrecuenciaMensajes.Visible = False
                                .lblmmbLanFrecuenciaMensajes.Visible = False
                                .lblmmbLanFrecuenciaMensajesm.Visible = False
                            Else
                                .nudmmbLanFrecuenciaMensajes.Visible = True
                                .lblmmbLanFrecuenciaMensajes.Visible = True
                                .lblmmbLanFrecuenciaMensajesm.Visible = True
                            End If

                            If CharAt(bits, 6) = "0" Then
                                ' Position 6 is worth 2. This is the last group that part 4
                                ' switches.
                                .nudmmbMaxsinNoticias.Visible = False
                                .lblmmbMaxsinNoticias.Visible = False
                                .lblmmbMaxsinNoticiasm.Visible = False
                            Else
                                .nudmmbMaxsinNoticias.Visible = True
                                .lblmmbMaxsinNoticias.Visible = True
                                .lblmmbMaxsinNoticiasm.Visible = True
                            End If
                        End If
                End Select
            End With


        Catch ex As Exception
            ' Err.Description holds the message of the exception just caught, so the box shows the
            ' cause of whichever step failed. MsgBox is modal and blocks until closed, and the
            ' report is not processed again.
            MsgBox("3422 Error: " & Err.Description, vbCritical)
        End Try
    End Sub


End Module
