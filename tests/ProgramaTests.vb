' Jobs A of shared/JOBS.md: the program as a whole.
<Collection("Programa")>
Public Class ProgramaTests

    <Fact>
    Public Sub A1_Arranca_en_espanol_con_sus_rejillas()
        Dim f = Programa.Formulario
        Programa.Ui(Sub()
                        Assert.Equal(If(Global.Transceiver.Mod_TRNS_Main.PuertoConectado, "Desconectar", "Conectar"), f.btnConectar.Text)
                        Assert.Contains("Español", f.mnuIdiomas.DropDownItems.Cast(Of ToolStripItem)().Select(Function(i) i.Text))
                        Assert.Equal(61, f.dgvMMBEstado.Columns.Count)
                        Assert.True(f.dgvEstado.Columns.Count > 0)
                    End Sub)
    End Sub

End Class
