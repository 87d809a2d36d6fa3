Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports System.Math
Imports System.Security.Cryptography


Partial Module ModComun

    ''' <summary>
    ''' Rebuilds the option lists of the translated drop-downs on frmMain from mvarCadenasRecursos.
    ''' The new language's texts must already be in mvarCadenasRecursos before the call, or the
    ''' lists are refilled with whatever texts it still holds. Each list is cleared, so no item
    ''' stays selected afterwards. A caller that wants to keep the user's choices has to record the
    ''' SelectedIndex values before calling and set them again afterwards.
    ''' </summary>
    Private Sub CambiarIdiomasCombos()

        ' Any statement that raises an error is skipped and execution continues with the next one,
        ' so this procedure never reports a failure to its caller. A failing text lookup aborts
        ' only its own AddRange statement, which leaves that combo empty after its Clear while the
        ' other combos are still refilled. A lookup that returns Nothing makes AddRange raise
        ' partway through the array, so that list can end up short or empty.
        On Error Resume Next

        ' Clear has to come before each AddRange because AddRange appends; without it, every
        ' language switch would add another copy of the options below the old ones. Within each
        ' array the position of a text is the SelectedIndex the combo reports for it, so
        ' inserting, removing or reordering entries shifts the index of every later option.
        frmMain.cmbtrnsModoAsociacion.Items.Clear()
        ' Because this procedure is Private inside a Module, only code in ModComun can call it,
        ' including code in the module's other partial files. This list has two entries, so its
        ' valid SelectedIndex values are 0, which shows text 800, and 1, which shows text 801.
        frmMain.cmbtrnsModoAsociacion.Items.AddRange(New Object() {mvarCadenasRecursos(800), mvarCadenasRecursos(801)})
        ' ComboBox13 is cleared whether or not the statement above succeeded, because under the
        ' handler set at the top each statement is attempted on its own.
        frmMain.ComboBox13.Items.Clear()
        ' An index saved from cmbtrnsModoAsociacion can be restored here unchanged, because both
        ' arrays put 800 at index 0 and 801 at index 1. For example, SelectedIndex 1 shows text
        ' 801 in both lists.
        frmMain.ComboBox13.Items.AddRange(New Object() {mvarCadenasRecursos(800), mvarCadenasRecursos(801)})
        ' Same two-entry shape as the two lists above, except that index 0 shows text 802 instead
        ' of 800; index 1 keeps 801.
        frmMain.cboxModoAsociacion.Items.Clear()
        ' Text 801 sits at index 1 in all five association-mode lists, so a stored 1 names the
        ' same text in every one of them. A stored 0 shows 800 in the first two lists and 802 in
        ' the three lists from here down to ComboBox10.
        frmMain.cboxModoAsociacion.Items.AddRange(New Object() {mvarCadenasRecursos(802), mvarCadenasRecursos(801)})
        ' If a Clear such as this one raised an error, execution would still go on to the AddRange
        ' below it. That AddRange appends to the items left in the list, so the list could then
        ' hold its old entries plus the new ones.
        frmMain.ComboBox3.Items.Clear()
        ' ComboBox3 gets the same array as cboxModoAsociacion. Nothing in the code ties the two
        ' together, so an edit to one array has to be copied to the other by hand.
        frmMain.ComboBox3.Items.AddRange(New Object() {mvarCadenasRecursos(802), mvarCadenasRecursos(801)})
        frmMain.ComboBox10.Items.Clear()
        ' ComboBox10 is the last of the three lists that show 802 at index 0. Its valid indexes
        ' are 0 and 1.
        frmMain.ComboBox10.Items.AddRange(New Object() {mvarCadenasRecursos(802), mvarCadenasRecursos(801)})
        frmMain.cmbmtu400CanalEnvioMensaje6.Items.Clear()
        ' Three entries, so SelectedIndex runs from 0 to 2: index 0 shows 803, index 1 shows 804
        ' and index 2 shows 805. Text 805 appears only in this list and in ComboBox16.
        frmMain.cmbmtu400CanalEnvioMensaje6.Items.AddRange(New Object() {mvarCadenasRecursos(803), mvarCadenasRecursos(804), mvarCadenasRecursos(805)})
        frmMain.ComboBox16.Items.Clear()
        ' ComboBox16 takes the identical three-entry array, so index 2 shows text 805 here as
        ' well.
        frmMain.ComboBox16.Items.AddRange(New Object() {mvarCadenasRecursos(803), mvarCadenasRecursos(804), mvarCadenasRecursos(805)})
        ' The five GPRS mode combos down to ComboBox30 share texts 806 and 807, so a change to
        ' either resource text shows up in all five.
        frmMain.cmbtrnsModoGPRS.Items.Clear()
        ' Two entries: index 0 shows 806 and index 1 shows 807, in this list and in the four GPRS
        ' lists that follow.
        frmMain.cmbtrnsModoGPRS.Items.AddRange(New Object() {mvarCadenasRecursos(806), mvarCadenasRecursos(807)})
        frmMain.cmbmmbModoConexionGPRS1.Items.Clear()
        frmMain.cmbmmbModoConexionGPRS1.Items.AddRange(New Object() {mvarCadenasRecursos(806), mvarCadenasRecursos(807)})
        frmMain.cmbmmbModoConexionGPRS2.Items.Clear()
        ' cmbmmbModoConexionGPRS2 matches GPRS1 entry for entry, so an index copied between them
        ' needs no translation.
        frmMain.cmbmmbModoConexionGPRS2.Items.AddRange(New Object() {mvarCadenasRecursos(806), mvarCadenasRecursos(807)})
        frmMain.ComboBox27.Items.Clear()
        ' ComboBox27 receives the GPRS pair in the same order. An index of 2 or more has no entry
        ' in any of these five lists.
        frmMain.ComboBox27.Items.AddRange(New Object() {mvarCadenasRecursos(806), mvarCadenasRecursos(807)})
        frmMain.ComboBox30.Items.Clear()
        frmMain.ComboBox30.Items.AddRange(New Object() {mvarCadenasRecursos(806), mvarCadenasRecursos(807)})
        frmMain.cmbVistaGeneral.Items.Clear()
        ' Texts 808 to 810 are used only by cmbVistaGeneral, so editing them changes no other
        ' list. Its valid indexes are 0, 1 and 2.
        frmMain.cmbVistaGeneral.Items.AddRange(New Object() {mvarCadenasRecursos(808), mvarCadenasRecursos(809), mvarCadenasRecursos(810)})
        ' Nine entries: 811 at index 0, then 812 through 819. The solar panel current list further
        ' down has the same eight texts at indexes 1 to 8 but 888 at index 0. The AIS message
        ' lists reuse 812 to 817 at indexes 17 to 22.
        frmMain.cmbmmbCorrienteBaliza.Items.Clear()
        ' Valid indexes run from 0 to 8. For example, SelectedIndex 8 shows text 819, which is
        ' also index 8 of cmbmmbCorrientePanelSolar and index 1 of cboxFuncionalidad2puerto.
        frmMain.cmbmmbCorrienteBaliza.Items.AddRange(New Object() {mvarCadenasRecursos(811), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(818), mvarCadenasRecursos(819)})
        ' Ten entries: 811, then 820 through 828. The four combos from here to ComboBox20 get
        ' identical arrays, while cmbmtu400RaconAIS below keeps only the first four entries.
        frmMain.cmbmmbRaconAis2.Items.Clear()
        ' Valid indexes run from 0 to 9. For example, index 9 shows 828 and index 1 shows 820.
        ' Text 811 at index 0 is the same text as index 0 of cmbmmbCorrienteBaliza.
        frmMain.cmbmmbRaconAis2.Items.AddRange(New Object() {mvarCadenasRecursos(811), mvarCadenasRecursos(820), mvarCadenasRecursos(821), mvarCadenasRecursos(822), mvarCadenasRecursos(823), mvarCadenasRecursos(824), mvarCadenasRecursos(825), mvarCadenasRecursos(826), mvarCadenasRecursos(827), mvarCadenasRecursos(828)})
        frmMain.cmbmmbRaconAis1.Items.Clear()
        ' cmbmmbRaconAis1 is filled after cmbmmbRaconAis2. The order makes no difference, because
        ' neither refill reads the other list's items.
        frmMain.cmbmmbRaconAis1.Items.AddRange(New Object() {mvarCadenasRecursos(811), mvarCadenasRecursos(820), mvarCadenasRecursos(821), mvarCadenasRecursos(822), mvarCadenasRecursos(823), mvarCadenasRecursos(824), mvarCadenasRecursos(825), mvarCadenasRecursos(826), mvarCadenasRecursos(827), mvarCadenasRecursos(828)})
        frmMain.ComboBox19.Items.Clear()
        ' ComboBox19 gets the same ten-entry array, so index 4 shows text 823 in each of the four
        ' Racon lists that hold ten entries.
        frmMain.ComboBox19.Items.AddRange(New Object() {mvarCadenasRecursos(811), mvarCadenasRecursos(820), mvarCadenasRecursos(821), mvarCadenasRecursos(822), mvarCadenasRecursos(823), mvarCadenasRecursos(824), mvarCadenasRecursos(825), mvarCadenasRecursos(826), mvarCadenasRecursos(827), mvarCadenasRecursos(828)})
        frmMain.ComboBox20.Items.Clear()
        ' ComboBox20 ends the group of ten-entry Racon lists, and each one gets its own new array
        ' built from the same lookups.
        frmMain.ComboBox20.Items.AddRange(New Object() {mvarCadenasRecursos(811), mvarCadenasRecursos(820), mvarCadenasRecursos(821), mvarCadenasRecursos(822), mvarCadenasRecursos(823), mvarCadenasRecursos(824), mvarCadenasRecursos(825), mvarCadenasRecursos(826), mvarCadenasRecursos(827), mvarCadenasRecursos(828)})
        ' Only indexes 0 to 3 of the ten-entry list used by the other Racon combos, so an index
        ' above 3 on those combos has no entry here.
        frmMain.cmbmtu400RaconAIS.Items.Clear()
        ' Setting SelectedIndex on a ComboBox to a value at or above its item count raises an
        ' ArgumentOutOfRangeException. Restoring a saved index of 4 to 9 from the ten-entry lists
        ' would therefore fail here; index 3, which shows text 822, is the highest that fits.
        frmMain.cmbmtu400RaconAIS.Items.AddRange(New Object() {mvarCadenasRecursos(811), mvarCadenasRecursos(820), mvarCadenasRecursos(821), mvarCadenasRecursos(822)})
        ' The same three texts, 829 to 831, fill 29 combos: three cmbmtu400ConfSalida, nine
        ' cmbmmbConfSalida, cmbmmbConfSalidaPot and sixteen cmbmmbOpcionesEx. Editing one of these
        ' resource texts changes all 29 lists, while editing one array here changes only its own
        ' combo.
        frmMain.cmbmtu400ConfSalida3.Items.Clear()
        ' Valid indexes are 0 to 2: index 0 shows 829, index 1 shows 830 and index 2 shows 831.
        ' The three cmbmtu400ConfSalida lists are refilled from 3 down to 1, and that order has no
        ' effect on the result.
        frmMain.cmbmtu400ConfSalida3.Items.AddRange(New Object() {mvarCadenasRecursos(829), mvarCadenasRecursos(830), mvarCadenasRecursos(831)})
        frmMain.cmbmtu400ConfSalida2.Items.Clear()
        frmMain.cmbmtu400ConfSalida2.Items.AddRange(New Object() {mvarCadenasRecursos(829), mvarCadenasRecursos(830), mvarCadenasRecursos(831)})
        frmMain.cmbmtu400ConfSalida1.Items.Clear()
        ' cmbmtu400ConfSalida1 is the last of the three cmbmtu400 output lists, and it holds the
        ' same three entries at the same indexes.
        frmMain.cmbmtu400ConfSalida1.Items.AddRange(New Object() {mvarCadenasRecursos(829), mvarCadenasRecursos(830), mvarCadenasRecursos(831)})
        frmMain.cmbmmbConfSalida1.Items.Clear()
        ' cmbmmbConfSalida1 starts the nine cmbmmbConfSalida lists. They are refilled in ascending
        ' order from 1 to 9, each with the same three entries.
        frmMain.cmbmmbConfSalida1.Items.AddRange(New Object() {mvarCadenasRecursos(829), mvarCadenasRecursos(830), mvarCadenasRecursos(831)})
        frmMain.cmbmmbConfSalida2.Items.Clear()
        frmMain.cmbmmbConfSalida2.Items.AddRange(New Object() {mvarCadenasRecursos(829), mvarCadenasRecursos(830), mvarCadenasRecursos(831)})
        frmMain.cmbmmbConfSalida3.Items.Clear()
        frmMain.cmbmmbConfSalida3.Items.AddRange(New Object() {mvarCadenasRecursos(829), mvarCadenasRecursos(830), mvarCadenasRecursos(831)})
        frmMain.cmbmmbConfSalida4.Items.Clear()
        frmMain.cmbmmbConfSalida4.Items.AddRange(New Object() {mvarCadenasRecursos(829), mvarCadenasRecursos(830), mvarCadenasRecursos(831)})
        frmMain.cmbmmbConfSalida5.Items.Clear()
        frmMain.cmbmmbConfSalida5.Items.AddRange(New Object() {mvarCadenasRecursos(829), mvarCadenasRecursos(830), mvarCadenasRecursos(831)})
        frmMain.cmbmmbConfSalida6.Items.Clear()
        frmMain.cmbmmbConfSalida6.Items.AddRange(New Object() {mvarCadenasRecursos(829), mvarCadenasRecursos(830), mvarCadenasRecursos(831)})
        frmMain.cmbmmbConfSalida7.Items.Clear()
        frmMain.cmbmmbConfSalida7.Items.AddRange(New Object() {mvarCadenasRecursos(829), mvarCadenasRecursos(830), mvarCadenasRecursos(831)})
        frmMain.cmbmmbConfSalida8.Items.Clear()
        frmMain.cmbmmbConfSalida8.Items.AddRange(New Object() {mvarCadenasRecursos(829), mvarCadenasRecursos(830), mvarCadenasRecursos(831)})
        frmMain.cmbmmbConfSalida9.Items.Clear()
        ' cmbmmbConfSalida9 ends the numbered run. The code has no loop over these controls, so
        ' each output list needs its own Clear and AddRange pair.
        frmMain.cmbmmbConfSalida9.Items.AddRange(New Object() {mvarCadenasRecursos(829), mvarCadenasRecursos(830), mvarCadenasRecursos(831)})
        frmMain.cmbmmbConfSalidaPot.Items.Clear()
        ' cmbmmbConfSalidaPot uses the same three texts as the numbered output lists, so an index
        ' taken from any of them restores here unchanged; for example, 2 shows 831.
        frmMain.cmbmmbConfSalidaPot.Items.AddRange(New Object() {mvarCadenasRecursos(829), mvarCadenasRecursos(830), mvarCadenasRecursos(831)})
        frmMain.cmbmmbOpcionesEx1.Items.Clear()
        ' cmbmmbOpcionesEx1 to cmbmmbOpcionesEx16 follow in ascending order, sixteen pairs in all,
        ' and each gives valid indexes 0 to 2.
        frmMain.cmbmmbOpcionesEx1.Items.AddRange(New Object() {mvarCadenasRecursos(829), mvarCadenasRecursos(830), mvarCadenasRecursos(831)})
        frmMain.cmbmmbOpcionesEx2.Items.Clear()
        frmMain.cmbmmbOpcionesEx2.Items.AddRange(New Object() {mvarCadenasRecursos(829), mvarCadenasRecursos(830), mvarCadenasRecursos(831)})
        frmMain.cmbmmbOpcionesEx3.Items.Clear()
        frmMain.cmbmmbOpcionesEx3.Items.AddRange(New Object() {mvarCadenasRecursos(829), mvarCadenasRecursos(830), mvarCadenasRecursos(831)})
        frmMain.cmbmmbOpcionesEx4.Items.Clear()
        frmMain.cmbmmbOpcionesEx4.Items.AddRange(New Object() {mvarCadenasRecursos(829), mvarCadenasRecursos(830), mvarCadenasRecursos(831)})
        frmMain.cmbmmbOpcionesEx5.Items.Clear()
        frmMain.cmbmmbOpcionesEx5.Items.AddRange(New Object() {mvarCadenasRecursos(829), mvarCadenasRecursos(830), mvarCadenasRecursos(831)})
        frmMain.cmbmmbOpcionesEx6.Items.Clear()
        frmMain.cmbmmbOpcionesEx6.Items.AddRange(New Object() {mvarCadenasRecursos(829), mvarCadenasRecursos(830), mvarCadenasRecursos(831)})
        frmMain.cmbmmbOpcionesEx7.Items.Clear()
        frmMain.cmbmmbOpcionesEx7.Items.AddRange(New Object() {mvarCadenasRecursos(829), mvarCadenasRecursos(830), mvarCadenasRecursos(831)})
        frmMain.cmbmmbOpcionesEx8.Items.Clear()
        frmMain.cmbmmbOpcionesEx8.Items.AddRange(New Object() {mvarCadenasRecursos(829), mvarCadenasRecursos(830), mvarCadenasRecursos(831)})
        frmMain.cmbmmbOpcionesEx9.Items.Clear()
        frmMain.cmbmmbOpcionesEx9.Items.AddRange(New Object() {mvarCadenasRecursos(829), mvarCadenasRecursos(830), mvarCadenasRecursos(831)})
        frmMain.cmbmmbOpcionesEx10.Items.Clear()
        frmMain.cmbmmbOpcionesEx10.Items.AddRange(New Object() {mvarCadenasRecursos(829), mvarCadenasRecursos(830), mvarCadenasRecursos(831)})
        frmMain.cmbmmbOpcionesEx11.Items.Clear()
        frmMain.cmbmmbOpcionesEx11.Items.AddRange(New Object() {mvarCadenasRecursos(829), mvarCadenasRecursos(830), mvarCadenasRecursos(831)})
        frmMain.cmbmmbOpcionesEx12.Items.Clear()
        frmMain.cmbmmbOpcionesEx12.Items.AddRange(New Object() {mvarCadenasRecursos(829), mvarCadenasRecursos(830), mvarCadenasRecursos(831)})
        frmMain.cmbmmbOpcionesEx13.Items.Clear()
        frmMain.cmbmmbOpcionesEx13.Items.AddRange(New Object() {mvarCadenasRecursos(829), mvarCadenasRecursos(830), mvarCadenasRecursos(831)})
        frmMain.cmbmmbOpcionesEx14.Items.Clear()
        frmMain.cmbmmbOpcionesEx14.Items.AddRange(New Object() {mvarCadenasRecursos(829), mvarCadenasRecursos(830), mvarCadenasRecursos(831)})
        frmMain.cmbmmbOpcionesEx15.Items.Clear()
        frmMain.cmbmmbOpcionesEx15.Items.AddRange(New Object() {mvarCadenasRecursos(829), mvarCadenasRecursos(830), mvarCadenasRecursos(831)})
        frmMain.cmbmmbOpcionesEx16.Items.Clear()
        ' cmbmmbOpcionesEx16 closes the group of 29 lists that share texts 829 to 831; index 1
        ' shows 830 here as in all the others.
        frmMain.cmbmmbOpcionesEx16.Items.AddRange(New Object() {mvarCadenasRecursos(829), mvarCadenasRecursos(830), mvarCadenasRecursos(831)})
        frmMain.cmbmmbPuertoAimar.Items.Clear()
        ' Four entries, texts 832 to 835, used by no other list. Valid indexes are 0 to 3, and
        ' index 3 shows 835.
        frmMain.cmbmmbPuertoAimar.Items.AddRange(New Object() {mvarCadenasRecursos(832), mvarCadenasRecursos(833), mvarCadenasRecursos(834), mvarCadenasRecursos(835)})
        frmMain.cmbmmbE_O_Teorica.Items.Clear()
        ' Texts 836 and 837 appear only here and in ComboBox22, at indexes 0 and 1 in both lists.
        frmMain.cmbmmbE_O_Teorica.Items.AddRange(New Object() {mvarCadenasRecursos(836), mvarCadenasRecursos(837)})
        frmMain.ComboBox22.Items.Clear()
        frmMain.ComboBox22.Items.AddRange(New Object() {mvarCadenasRecursos(836), mvarCadenasRecursos(837)})
        ' Eleven entries: 838 at index 0, 820 through 828 at indexes 1 to 9, and 839 at index 10.
        ' Texts 820 to 828 hold the same indexes as in the Racon lists; only index 0 and the extra
        ' index 10 differ.
        frmMain.cmbmmbTelemandoDestino.Items.Clear()
        ' Valid indexes run from 0 to 10. For example, index 10 shows 839, and index 5 shows 824,
        ' the same text as index 5 of the ten-entry Racon lists. Index 0 shows 838, where those
        ' lists show 811.
        frmMain.cmbmmbTelemandoDestino.Items.AddRange(New Object() {mvarCadenasRecursos(838), mvarCadenasRecursos(820), mvarCadenasRecursos(821), mvarCadenasRecursos(822), mvarCadenasRecursos(823), mvarCadenasRecursos(824), mvarCadenasRecursos(825), mvarCadenasRecursos(826), mvarCadenasRecursos(827), mvarCadenasRecursos(828), mvarCadenasRecursos(839)})
        frmMain.cmbmmbOpcionesEntrada1.Items.Clear()
        ' cmbmmbOpcionesEntrada1 and cmbmmbOpcionesEntrada2 share texts 840 to 842 in the same
        ' order, which gives indexes 0 to 2 in both.
        frmMain.cmbmmbOpcionesEntrada1.Items.AddRange(New Object() {mvarCadenasRecursos(840), mvarCadenasRecursos(841), mvarCadenasRecursos(842)})
        frmMain.cmbmmbOpcionesEntrada2.Items.Clear()
        frmMain.cmbmmbOpcionesEntrada2.Items.AddRange(New Object() {mvarCadenasRecursos(840), mvarCadenasRecursos(841), mvarCadenasRecursos(842)})
        frmMain.ComboBox28.Items.Clear()
        ' ComboBox28 and ComboBox29 share texts 843 to 845. No other list in this procedure uses
        ' these three texts.
        frmMain.ComboBox28.Items.AddRange(New Object() {mvarCadenasRecursos(843), mvarCadenasRecursos(844), mvarCadenasRecursos(845)})
        frmMain.ComboBox29.Items.Clear()
        frmMain.ComboBox29.Items.AddRange(New Object() {mvarCadenasRecursos(843), mvarCadenasRecursos(844), mvarCadenasRecursos(845)})
        frmMain.cmbmmbN_S_Teorica.Items.Clear()
        ' cmbmmbN_S_Teorica and ComboBox23 hold texts 846 and 847, so their valid indexes are 0
        ' and 1.
        frmMain.cmbmmbN_S_Teorica.Items.AddRange(New Object() {mvarCadenasRecursos(846), mvarCadenasRecursos(847)})
        frmMain.ComboBox23.Items.Clear()
        frmMain.ComboBox23.Items.AddRange(New Object() {mvarCadenasRecursos(846), mvarCadenasRecursos(847)})
        ' Four entries: 848, 803, 804, 849. Texts 803 and 804 sit at indexes 1 and 2 here but at 0
        ' and 1 in the message 6 channel lists above, so the same text stands for a different
        ' index in each.
        frmMain.cmbmmbCanalAis.Items.Clear()
        ' Valid indexes are 0 to 3. Text 804 is at index 2 here but at index 1 in
        ' cmbmtu400CanalEnvioMensaje6, so an index of 1 copied from that list would show 803 here
        ' instead of 804.
        frmMain.cmbmmbCanalAis.Items.AddRange(New Object() {mvarCadenasRecursos(848), mvarCadenasRecursos(803), mvarCadenasRecursos(804), mvarCadenasRecursos(849)})
        frmMain.ComboBox21.Items.Clear()
        ' ComboBox21 receives the same four-entry array. Texts 848 and 849 appear only in these
        ' two lists.
        frmMain.ComboBox21.Items.AddRange(New Object() {mvarCadenasRecursos(848), mvarCadenasRecursos(803), mvarCadenasRecursos(804), mvarCadenasRecursos(849)})
        ' Each month list has 13 entries, resources 850 through 862 in order. All eight month
        ' combos down to ComboBox26 receive identical arrays.
        frmMain.cmbtrnsMesAtraso.Items.Clear()
        ' Thirteen entries give indexes 0 to 12. For example, index 12 shows 862 and index 1 shows
        ' 851; a value of 13 or more has no entry.
        frmMain.cmbtrnsMesAtraso.Items.AddRange(New Object() {mvarCadenasRecursos(850), mvarCadenasRecursos(851), mvarCadenasRecursos(852), mvarCadenasRecursos(853), mvarCadenasRecursos(854), mvarCadenasRecursos(855), mvarCadenasRecursos(856), mvarCadenasRecursos(857), mvarCadenasRecursos(858), mvarCadenasRecursos(859), mvarCadenasRecursos(860), mvarCadenasRecursos(861), mvarCadenasRecursos(862)})
        frmMain.cmbtrnsMesAdelanto.Items.Clear()
        frmMain.cmbtrnsMesAdelanto.Items.AddRange(New Object() {mvarCadenasRecursos(850), mvarCadenasRecursos(851), mvarCadenasRecursos(852), mvarCadenasRecursos(853), mvarCadenasRecursos(854), mvarCadenasRecursos(855), mvarCadenasRecursos(856), mvarCadenasRecursos(857), mvarCadenasRecursos(858), mvarCadenasRecursos(859), mvarCadenasRecursos(860), mvarCadenasRecursos(861), mvarCadenasRecursos(862)})
        frmMain.cmbMesAdelantoHora.Items.Clear()
        ' cmbMesAdelantoHora and cmbMesAtrasoHora are filled between the cmbtrns and cmbmmb month
        ' pairs. Each gets its own new array built from the same thirteen lookups.
        frmMain.cmbMesAdelantoHora.Items.AddRange(New Object() {mvarCadenasRecursos(850), mvarCadenasRecursos(851), mvarCadenasRecursos(852), mvarCadenasRecursos(853), mvarCadenasRecursos(854), mvarCadenasRecursos(855), mvarCadenasRecursos(856), mvarCadenasRecursos(857), mvarCadenasRecursos(858), mvarCadenasRecursos(859), mvarCadenasRecursos(860), mvarCadenasRecursos(861), mvarCadenasRecursos(862)})
        frmMain.cmbMesAtrasoHora.Items.Clear()
        frmMain.cmbMesAtrasoHora.Items.AddRange(New Object() {mvarCadenasRecursos(850), mvarCadenasRecursos(851), mvarCadenasRecursos(852), mvarCadenasRecursos(853), mvarCadenasRecursos(854), mvarCadenasRecursos(855), mvarCadenasRecursos(856), mvarCadenasRecursos(857), mvarCadenasRecursos(858), mvarCadenasRecursos(859), mvarCadenasRecursos(860), mvarCadenasRecursos(861), mvarCadenasRecursos(862)})
        frmMain.cmbmmbMesAdelantoHora.Items.Clear()
        frmMain.cmbmmbMesAdelantoHora.Items.AddRange(New Object() {mvarCadenasRecursos(850), mvarCadenasRecursos(851), mvarCadenasRecursos(852), mvarCadenasRecursos(853), mvarCadenasRecursos(854), mvarCadenasRecursos(855), mvarCadenasRecursos(856), mvarCadenasRecursos(857), mvarCadenasRecursos(858), mvarCadenasRecursos(859), mvarCadenasRecursos(860), mvarCadenasRecursos(861), mvarCadenasRecursos(862)})
        frmMain.cmbmmbMesAtrasoHora.Items.Clear()
        ' cmbmmbMesAtrasoHora matches cmbtrnsMesAtraso entry for entry, so an index copied between
        ' them shows the same text.
        frmMain.cmbmmbMesAtrasoHora.Items.AddRange(New Object() {mvarCadenasRecursos(850), mvarCadenasRecursos(851), mvarCadenasRecursos(852), mvarCadenasRecursos(853), mvarCadenasRecursos(854), mvarCadenasRecursos(855), mvarCadenasRecursos(856), mvarCadenasRecursos(857), mvarCadenasRecursos(858), mvarCadenasRecursos(859), mvarCadenasRecursos(860), mvarCadenasRecursos(861), mvarCadenasRecursos(862)})
        frmMain.ComboBox25.Items.Clear()
        frmMain.ComboBox25.Items.AddRange(New Object() {mvarCadenasRecursos(850), mvarCadenasRecursos(851), mvarCadenasRecursos(852), mvarCadenasRecursos(853), mvarCadenasRecursos(854), mvarCadenasRecursos(855), mvarCadenasRecursos(856), mvarCadenasRecursos(857), mvarCadenasRecursos(858), mvarCadenasRecursos(859), mvarCadenasRecursos(860), mvarCadenasRecursos(861), mvarCadenasRecursos(862)})
        frmMain.ComboBox26.Items.Clear()
        ' ComboBox26 is the last of the eight month lists. Text 850 at its index 0 is also index 0
        ' of cboxFuncionalidad2puerto.
        frmMain.ComboBox26.Items.AddRange(New Object() {mvarCadenasRecursos(850), mvarCadenasRecursos(851), mvarCadenasRecursos(852), mvarCadenasRecursos(853), mvarCadenasRecursos(854), mvarCadenasRecursos(855), mvarCadenasRecursos(856), mvarCadenasRecursos(857), mvarCadenasRecursos(858), mvarCadenasRecursos(859), mvarCadenasRecursos(860), mvarCadenasRecursos(861), mvarCadenasRecursos(862)})

        ' Index 0 reuses 850, the first entry of the month lists. Index 1 reuses 819, the last
        ' entry of the beacon and panel current lists. Text 863 at index 2 is used only here. A
        ' change to resource 850 or 819 therefore also changes this list.
        frmMain.cboxFuncionalidad2puerto.Items.Clear()
        ' Valid indexes are 0 to 2: index 0 shows 850, index 1 shows 819 and index 2 shows 863.
        frmMain.cboxFuncionalidad2puerto.Items.AddRange(New Object() {mvarCadenasRecursos(850), mvarCadenasRecursos(819), mvarCadenasRecursos(863)})

        ' The 31 message-8 combos, numbered 1 to 31 but refilled in no numeric order, each receive
        ' the same 30 entries: 864 to 880 at indexes 0 to 16, 812 to 817 at indexes 17 to 22, and
        ' 881 to 887 at indexes 23 to 29. Each Clear and AddRange pair stands alone, so the order
        ' between combos has no effect. An edit made to one of these arrays is not carried to the
        ' other 30.
        frmMain.cmbAisMsg8_31.Items.Clear()

        ' Valid indexes run from 0 to 29. For example, index 16 shows 880, the last text of the
        ' first block; index 17 shows 812; and index 20 shows 815, which is 812 plus the
        ' difference 20 minus 17.
        frmMain.cmbAisMsg8_31.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})
        frmMain.cmbAisMsg8_24.Items.Clear()
        ' Index 23 shows 881, the first text of the final block, and index 29 shows 887, the last
        ' entry.
        frmMain.cmbAisMsg8_24.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})
        frmMain.cmbAisMsg8_16.Items.Clear()
        frmMain.cmbAisMsg8_16.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})
        frmMain.cmbAisMsg8_8.Items.Clear()
        ' Index 22 shows 817, the last of the reused texts. In cmbmmbCorrienteBaliza and
        ' cmbmmbCorrientePanelSolar the same text 817 sits at index 6.
        frmMain.cmbAisMsg8_8.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})
        frmMain.cmbAisMsg8_27.Items.Clear()
        ' Texts 818 and 819 are not in these lists, so the reused block stops at 817 and text 881
        ' follows directly at index 23.
        frmMain.cmbAisMsg8_27.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})
        frmMain.cmbAisMsg8_20.Items.Clear()
        ' An index taken from a current list cannot be used here as it stands. Index 1 in that
        ' list is text 812, which is index 17 here, an offset of 16.
        frmMain.cmbAisMsg8_20.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})
        frmMain.cmbAisMsg8_12.Items.Clear()
        frmMain.cmbAisMsg8_12.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})
        frmMain.cmbAisMsg8_4.Items.Clear()
        frmMain.cmbAisMsg8_4.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})

        frmMain.cmbAisMsg8_30.Items.Clear()
        ' Each AddRange here evaluates 30 lookups into a new array, so the 31 lists together make
        ' 930 lookups on every language switch.
        frmMain.cmbAisMsg8_30.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})

        frmMain.cmbAisMsg8_23.Items.Clear()
        ' Index 0 in every message-8 list shows text 864. None of these lists starts with 811 as
        ' the Racon lists do.
        frmMain.cmbAisMsg8_23.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})

        frmMain.cmbAisMsg8_15.Items.Clear()
        frmMain.cmbAisMsg8_15.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})

        frmMain.cmbAisMsg8_7.Items.Clear()
        frmMain.cmbAisMsg8_7.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})

        frmMain.cmbAisMsg8_26.Items.Clear()
        frmMain.cmbAisMsg8_26.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})
        frmMain.cmbAisMsg8_19.Items.Clear()
        ' cmbAisMsg8_19 holds the same thirty entries as cmbAisMsg8_26 just above it, so an index
        ' copied between any two message-8 lists shows the same text.
        frmMain.cmbAisMsg8_19.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})

        frmMain.cmbAisMsg8_11.Items.Clear()
        frmMain.cmbAisMsg8_11.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})

        frmMain.cmbAisMsg8_3.Items.Clear()
        frmMain.cmbAisMsg8_3.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})

        frmMain.cmbAisMsg8_29.Items.Clear()
        frmMain.cmbAisMsg8_29.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})

        frmMain.cmbAisMsg8_22.Items.Clear()
        frmMain.cmbAisMsg8_22.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})

        frmMain.cmbAisMsg8_14.Items.Clear()
        ' For example, index 10 shows text 874 in cmbAisMsg8_14 and in every other message-8 list.
        frmMain.cmbAisMsg8_14.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})

        frmMain.cmbAisMsg8_6.Items.Clear()
        frmMain.cmbAisMsg8_6.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})

        frmMain.cmbAisMsg8_25.Items.Clear()
        frmMain.cmbAisMsg8_25.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})
        frmMain.cmbAisMsg8_18.Items.Clear()
        frmMain.cmbAisMsg8_18.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})
        frmMain.cmbAisMsg8_10.Items.Clear()
        ' Index 30 or higher has no entry in any message-8 list, because each list stops at 29
        ' with text 887.
        frmMain.cmbAisMsg8_10.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})

        frmMain.cmbAisMsg8_28.Items.Clear()
        frmMain.cmbAisMsg8_28.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})
        frmMain.cmbAisMsg8_2.Items.Clear()
        frmMain.cmbAisMsg8_2.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})

        frmMain.cmbAisMsg8_21.Items.Clear()
        frmMain.cmbAisMsg8_21.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})

        frmMain.cmbAisMsg8_13.Items.Clear()
        frmMain.cmbAisMsg8_13.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})

        frmMain.cmbAisMsg8_5.Items.Clear()
        frmMain.cmbAisMsg8_5.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})

        frmMain.cmbAisMsg8_17.Items.Clear()

        frmMain.cmbAisMsg8_17.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})
        frmMain.cmbAisMsg8_9.Items.Clear()

        frmMain.cmbAisMsg8_9.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})
        frmMain.cmbAisMsg8_1.Items.Clear()
        ' cmbAisMsg8_1 is refilled last of the 31, after cmbAisMsg8_9. Its valid indexes are 0 to
        ' 29, like all the others.
        frmMain.cmbAisMsg8_1.Items.AddRange(New Object() {mvarCadenasRecursos(864), mvarCadenasRecursos(865), mvarCadenasRecursos(866), mvarCadenasRecursos(867), mvarCadenasRecursos(868), mvarCadenasRecursos(869), mvarCadenasRecursos(870), mvarCadenasRecursos(871), mvarCadenasRecursos(872), mvarCadenasRecursos(873), mvarCadenasRecursos(874), mvarCadenasRecursos(875), mvarCadenasRecursos(876), mvarCadenasRecursos(877), mvarCadenasRecursos(878), mvarCadenasRecursos(879), mvarCadenasRecursos(880), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(881), mvarCadenasRecursos(882), mvarCadenasRecursos(883), mvarCadenasRecursos(884), mvarCadenasRecursos(885), mvarCadenasRecursos(886), mvarCadenasRecursos(887)})

        ' Nine entries, with 888 at index 0 and 812 to 819 at indexes 1 to 8. This matches
        ' cmbmmbCorrienteBaliza except at index 0.
        frmMain.cmbmmbCorrientePanelSolar.Items.Clear()
        ' Valid indexes are 0 to 8. For example, index 1 shows 812, which is index 17 in the
        ' message-8 lists. Index 0 shows 888, which no other list in this procedure uses.
        frmMain.cmbmmbCorrientePanelSolar.Items.AddRange(New Object() {mvarCadenasRecursos(888), mvarCadenasRecursos(812), mvarCadenasRecursos(813), mvarCadenasRecursos(814), mvarCadenasRecursos(815), mvarCadenasRecursos(816), mvarCadenasRecursos(817), mvarCadenasRecursos(818), mvarCadenasRecursos(819)})


        ' Texts 889 and 890 are shared with cboxSincronismo below, so a change to either resource
        ' text shows in both combos.
        frmMain.cboxBalizaEmergencia.Items.Clear()
        ' Two entries: 889 at index 0 and 890 at index 1.
        frmMain.cboxBalizaEmergencia.Items.AddRange(New Object() {mvarCadenasRecursos(889), mvarCadenasRecursos(890)})

        frmMain.cboxSincronismo.Items.Clear()
        ' cboxSincronismo gets its own two-entry array, and an index restored from
        ' cboxBalizaEmergencia shows the same text here.
        frmMain.cboxSincronismo.Items.AddRange(New Object() {mvarCadenasRecursos(889), mvarCadenasRecursos(890)})


        ' Index 0 is 891 in all six low-power combos. This one alone has 892 and 893 at indexes 1
        ' and 2, where the other five have 894 and 895.
        frmMain.cmbtrnsModoBajoConsumo.Items.Clear()
        ' Texts 892 and 893 appear only in this list, so editing them changes no other combo.
        ' Valid indexes are 0 to 2.
        frmMain.cmbtrnsModoBajoConsumo.Items.AddRange(New Object() {mvarCadenasRecursos(891), mvarCadenasRecursos(892), mvarCadenasRecursos(893)})
        frmMain.cboxModoBajoConsumo.Items.Clear()
        ' Index 1 shows 894 here but 892 in cmbtrnsModoBajoConsumo, so the same stored index gives
        ' different texts in those two lists.
        frmMain.cboxModoBajoConsumo.Items.AddRange(New Object() {mvarCadenasRecursos(891), mvarCadenasRecursos(894), mvarCadenasRecursos(895)})
        frmMain.cmbmmbModoBajoConsumo.Items.Clear()
        frmMain.cmbmmbModoBajoConsumo.Items.AddRange(New Object() {mvarCadenasRecursos(891), mvarCadenasRecursos(894), mvarCadenasRecursos(895)})
        frmMain.ComboBox1.Items.Clear()
        frmMain.ComboBox1.Items.AddRange(New Object() {mvarCadenasRecursos(891), mvarCadenasRecursos(894), mvarCadenasRecursos(895)})
        frmMain.ComboBox8.Items.Clear()
        frmMain.ComboBox8.Items.AddRange(New Object() {mvarCadenasRecursos(891), mvarCadenasRecursos(894), mvarCadenasRecursos(895)})
        frmMain.ComboBox18.Items.Clear()
        ' ComboBox18 is the last of the five lists that hold texts 894 and 895 at indexes 1 and 2.
        frmMain.ComboBox18.Items.AddRange(New Object() {mvarCadenasRecursos(891), mvarCadenasRecursos(894), mvarCadenasRecursos(895)})
        ' Five combos, from here to ComboBox14, share texts 896 and 897 at the same indexes.
        frmMain.cboxCriterioAsociacion.Items.Clear()
        ' Index 0 shows 896 and index 1 shows 897 in each of these five lists.
        frmMain.cboxCriterioAsociacion.Items.AddRange(New Object() {mvarCadenasRecursos(896), mvarCadenasRecursos(897)})
        frmMain.cmbmmbCriterioAsociacion.Items.Clear()
        frmMain.cmbmmbCriterioAsociacion.Items.AddRange(New Object() {mvarCadenasRecursos(896), mvarCadenasRecursos(897)})
        frmMain.ComboBox2.Items.Clear()
        frmMain.ComboBox2.Items.AddRange(New Object() {mvarCadenasRecursos(896), mvarCadenasRecursos(897)})
        frmMain.ComboBox9.Items.Clear()
        frmMain.ComboBox9.Items.AddRange(New Object() {mvarCadenasRecursos(896), mvarCadenasRecursos(897)})
        frmMain.ComboBox14.Items.Clear()
        frmMain.ComboBox14.Items.AddRange(New Object() {mvarCadenasRecursos(896), mvarCadenasRecursos(897)})
        frmMain.cmbTipoDispositivoRadiocraft.Items.Clear()
        ' Texts 898 and 899 are used only here, at indexes 0 and 1.
        frmMain.cmbTipoDispositivoRadiocraft.Items.AddRange(New Object() {mvarCadenasRecursos(898), mvarCadenasRecursos(899)})
        frmMain.cboxFuncionalidadExterna.Items.Clear()
        ' cboxFuncionalidadExterna and ComboBox5 share texts 900 and 901 at indexes 0 and 1.
        frmMain.cboxFuncionalidadExterna.Items.AddRange(New Object() {mvarCadenasRecursos(900), mvarCadenasRecursos(901)})
        frmMain.ComboBox5.Items.Clear()
        frmMain.ComboBox5.Items.AddRange(New Object() {mvarCadenasRecursos(900), mvarCadenasRecursos(901)})
        ' Four entries: 902, then 820 to 822 at indexes 1 to 3. Those texts hold the same indexes
        ' in the Racon lists and in cmbmmbTelemandoDestino; only index 0 differs.
        frmMain.cmbtrnsTelemandoDestino.Items.Clear()
        ' Valid indexes are 0 to 3. For example, index 2 shows 821, the same text at the same
        ' index as in cmbmmbTelemandoDestino and the ten-entry Racon lists. Index 0 shows 902,
        ' which no other list uses.
        frmMain.cmbtrnsTelemandoDestino.Items.AddRange(New Object() {mvarCadenasRecursos(902), mvarCadenasRecursos(820), mvarCadenasRecursos(821), mvarCadenasRecursos(822)})
        frmMain.cmbmtu400TipoMensaje6.Items.Clear()
        ' cmbmtu400TipoMensaje6 and ComboBox15 share texts 903 and 904, the last texts of the 800
        ' to 904 block.
        frmMain.cmbmtu400TipoMensaje6.Items.AddRange(New Object() {mvarCadenasRecursos(903), mvarCadenasRecursos(904)})
        frmMain.ComboBox15.Items.Clear()
        frmMain.ComboBox15.Items.AddRange(New Object() {mvarCadenasRecursos(903), mvarCadenasRecursos(904)})

        ' These four lists take their texts from 1097 and 1098, outside the 800 to 904 block used
        ' by everything above. If those lookups raise an error, these four combos are left empty
        ' after their Clear while the rest refill normally.
        frmMain.cmbTipoExterna1.Items.Clear()
        ' In all four cmbTipoExterna lists, index 0 shows 1097 and index 1 shows 1098.
        frmMain.cmbTipoExterna1.Items.AddRange(New Object() {mvarCadenasRecursos(1097), mvarCadenasRecursos(1098)})
        frmMain.cmbTipoExterna2.Items.Clear()
        frmMain.cmbTipoExterna2.Items.AddRange(New Object() {mvarCadenasRecursos(1097), mvarCadenasRecursos(1098)})

        frmMain.cmbTipoExterna3.Items.Clear()
        ' cmbTipoExterna3 takes the same two-entry array as cmbTipoExterna1 and cmbTipoExterna2,
        ' so a stored index of 0 or 1 restores to the same text in each.
        frmMain.cmbTipoExterna3.Items.AddRange(New Object() {mvarCadenasRecursos(1097), mvarCadenasRecursos(1098)})

        frmMain.cmbTipoExterna4.Items.Clear()
        frmMain.cmbTipoExterna4.Items.AddRange(New Object() {mvarCadenasRecursos(1097), mvarCadenasRecursos(1098)})

        ' These texts are literals, not lookups in mvarCadenasRecursos, so these three lists show
        ' the same entries in every language. They are still cleared and refilled here, which
        ' drops their selection on each language switch. Both frequency lists carry the same five
        ' entries in the same order. An index taken from one names the same entry in the other
        ' only while both arrays are edited together.
        frmMain.cmbFrecuenciaRadiocraft.Items.Clear()
        ' Valid indexes are 0 to 4. Entries 2 and 3 both begin with "868 MHz.", and only the text
        ' in parentheses tells them apart. A ComboBox.FindString search for that prefix returns 2,
        ' never 3.
        frmMain.cmbFrecuenciaRadiocraft.Items.AddRange(New Object() {"169 MHz. (RC1701)", "433 MHz. (RC1740)", "868 MHz. (RC1181)", "868 MHz. (RC1780)", "904 MHz. (RC1191)"})
        frmMain.cmbTipoSBD.Items.Clear()
        ' This array has no lookups, so this AddRange cannot fail on a missing resource text.
        ' Index 0 is "ASCII" and index 1 is "Binary".
        frmMain.cmbTipoSBD.Items.AddRange(New Object() {"ASCII", "Binary"})
        frmMain.cmbtrsFrecuenciaRadiocraft.Items.Clear()
        ' Valid indexes are 0 to 4, as in cmbFrecuenciaRadiocraft. For example, index 4 shows "904
        ' MHz. (RC1191)" in both lists.
        frmMain.cmbtrsFrecuenciaRadiocraft.Items.AddRange(New Object() {"169 MHz. (RC1701)", "433 MHz. (RC1740)", "868 MHz. (RC1181)", "868 MHz. (RC1780)", "904 MHz. (RC1191)"})

    End Sub



End Module
