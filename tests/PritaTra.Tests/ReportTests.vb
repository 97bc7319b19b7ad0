''' <summary>The calculation report written through Word (the stand-in writes its text to a file).</summary>
Public Class ReportTests

    ''' <summary>
    ''' Reads the report from the temp folder under oDoc's name plus ".txt", so call it only after
    ''' the report command has run.
    ''' </summary>
    Private Shared Function ReportText() As String
        Return IO.File.ReadAllText(IO.Path.Combine(IO.Path.GetTempPath(), oDoc.Name & ".txt"))
    End Function

    <Fact>
    Public Sub FloorReportHoldsTheDataTheCheckAndItsVerdict()
        ' Ui.Run executes the body on the single STA thread that owns every form and rethrows any
        ' exception, so a failed assertion fails the test.
        Ui.Run(Sub()
                   Dim floor = My.Forms.RinforzoSolaio
                   floor.Show()
                   Try
                       ' Loading the first sample floor fills the inputs, but the report button
                       ' stays disabled until a check has run.
                       floor.SolaioN1ToolStripMenuItem.PerformClick()
                       Assert.False(floor.RelazioneBT.Enabled)
                       ' Running the bending check first gives the report a verdict to write.
                       floor.FlessioneBT.PerformClick()
                       floor.RelazioneToolStripMenuItem.PerformClick()
                       Dim text = ReportText()
                       Assert.StartsWith("Relazione di calcolo - Solaio in c.a. rinforzato con FRP", text)
                       Assert.Contains("Luce solaio: 500 cm", text)
                       ' Expected figures use a decimal comma and one decimal place, as the report
                       ' writes them.
                       Assert.Contains("Msd: 13,9 kN·m", text)
                       Assert.Contains("Esito: VERIFICA SODDISFATTA", text)
                       Assert.True(oWord.Visible)
                       Assert.False(My.Forms.BarraCaricamentoRelazione.Visible)
                   Finally
                       ' Closing in Finally keeps a failed assertion from leaving this shared
                       ' default form open for later tests.
                       floor.Close()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub JointReportHoldsTheJointTheFrpAndTheChecks()
        Ui.Run(Sub()
                   Dim joint = My.Forms.RinforzoNodi
                   joint.Show()
                   Try
                       joint.NodoN1ToolStripMenuItem.PerformClick()
                       ' As with the floor, the report button is off until the joint checks have
                       ' run.
                       Assert.False(joint.GenRelBT.Enabled)
                       joint.VerifBT.PerformClick()
                       joint.RelazioneToolStripMenuItem.PerformClick()
                       Dim text = ReportText()
                       Assert.StartsWith("Relazione di calcolo - Nodo trave-pilastro esterno rinforzato con FRP", text)
                       Assert.Contains("Nsd: 500 kN", text)
                       Assert.Contains("Prodotto: Tessuto quadriassiale carbonio 380 g/m2", text)
                       Assert.Contains("σnc: 4,43 MPa", text)
                       Assert.Contains("Hrd: 42,6 kN", text)
                       Assert.Contains("Esito complessivo: VERIFICHE SODDISFATTE", text)
                   Finally
                       ' The joint form is closed even on failure so that later tests get a fresh
                       ' default instance.
                       joint.Close()
                   End Try
               End Sub)
    End Sub

End Class
