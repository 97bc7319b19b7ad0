' Loads sample beam files into the form, keeps the design load per unit length in step with its
' inputs, and runs the negative-moment check for an FRP-strengthened beam. A menu handler reads a
' sample file into an array of lines and passes it to CaricaTrave, which fills the boxes and,
' depending on two flags, the flexural and shear reinforcement forms. VerMNEG_Click then reads
' those boxes and the shared values in VariabiliGlobali, writes its results back there and shows a
' pass or fail label. Ticking or unticking AutoQTRSLU disables the report button; a completed
' check enables it again, and the menu's report item depends on that state.
Imports System.IO
Imports Microsoft.VisualBasic.FileIO
Imports System.Drawing.Printing
Imports DevComponents.Editors.IntegerInput
Imports System.Globalization.CultureInfo
Imports DevComponents.DotNetBar

Partial Public Class RinforzoTrave
    Inherits DevComponents.DotNetBar.Office2007Form

#Region "Carica esempio file"
    ''' <summary>
    ''' Reads the first sample file from bin\examples under the application folder, one line per
    ''' array element, and passes the lines to CaricaTrave. Any exception shows the invalid-file
    ''' message, including a missing file or one with too few lines for CaricaTrave.
    ''' </summary>
    Private Sub TraveN1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TraveN1ToolStripMenuItem.Click
        Try
            Dim righe As String()
            righe = Nothing
            Dim lettura As String = ""
            Dim indice As Integer
            Dim percorso As String = My.Application.Info.DirectoryPath & "\bin\examples\" & "Trave_1.velvodor"
            Dim objReader As StreamReader 'Creazione della variabile per la lettura del file
            objReader = New StreamReader(percorso) ' Inserimento percorso del file nella variabile per la sua lettura
            ' Peek returns -1 at the end of the stream, so the last line is read even when it has
            ' no line break.
            Do While objReader.Peek() <> -1 ' Ciclo per la lettura del file
                lettura = objReader.ReadLine() ' Assegnazione di ogni riga del file a ogni elemento dell'array
                ' The array grows by one slot per line, so after N lines it has N elements,
                ' indexed 0 to N-1. An empty file leaves righe as Nothing, so UBound throws and
                ' the error message appears.
                ReDim Preserve righe(indice) ' Ridimensiona l'array
                righe(indice) = lettura
                indice += 1
            Loop
            objReader.Close() ' Chiude la lettura del file

            For i = 0 To UBound(righe)
                Console.WriteLine(righe(i)) 'test di verifica
            Next

            CaricaTrave(righe)

        Catch ex As Exception
            MessageBox.Show("Il file selezionato non è valido","ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' This is the same loader as the one above apart from the file name; both hand the lines to
    ''' CaricaTrave.
    ''' </summary>
    Private Sub TraveN2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TraveN2ToolStripMenuItem.Click
        Try
            Dim righe As String()
            righe = Nothing
            Dim lettura As String = ""
            Dim indice As Integer
            Dim percorso As String = My.Application.Info.DirectoryPath & "\bin\examples\" & "Trave_2.velvodor"
            Dim objReader As StreamReader 'Creazione della variabile per la lettura del file
            objReader = New StreamReader(percorso) ' Inserimento percorso del file nella variabile per la sua lettura
            Do While objReader.Peek() <> -1 ' Ciclo per la lettura del file
                lettura = objReader.ReadLine() ' Assegnazione di ogni riga del file a ogni elemento dell'array
                ReDim Preserve righe(indice) ' Ridimensiona l'array
                righe(indice) = lettura
                indice += 1
            Loop
            objReader.Close() ' Chiude la lettura del file

            For i = 0 To UBound(righe)
                Console.WriteLine(righe(i)) 'test di verifica
            Next

            CaricaTrave(righe)

        Catch ex As Exception
            MessageBox.Show("Il file selezionato non è valido","ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the screen from the lines of a beam file, as Salva con nome writes them: the boxes,
    ''' then the FRP pickers of the checks that the file selects.
    ''' </summary>
    Private Sub CaricaTrave(righe As String())
        LvLConCB.SelectedItem = righe(0)
        VincoliCB.SelectedItem = righe(1)
        Gk1TB.Text = righe(2)
        ' Each Focus call moves focus to the box just filled. The box filled before it loses focus
        ' and runs its Validated handler, such as QTRSLUTB's dot-to-comma swap.
        Gk1TB.Focus()
        Gk2TB.Text = righe(3)
        Gk2TB.Focus()
        QkTB.Text = righe(4)
        QkTB.Focus()
        ' CBool accepts "True"/"False" or numeric text; anything else throws and the file is
        ' rejected. Each Auto box comes before its text: unticking one clears its box.
        AutoQSLU.Checked = CBool(righe(6))
        QSLUTB.Text = righe(5)
        QSLUTB.Focus()
        AreaInfluenzaTB.Text = righe(7)
        AreaInfluenzaTB.Focus()
        ' Ticking this box runs AutoQTRSLU_CheckedChanged, which computes QTRSLUTB from the boxes
        ' already filled. The next line then overwrites that result with the value stored in the
        ' file.
        AutoQTRSLU.Checked = CBool(righe(9))
        QTRSLUTB.Text = righe(8)
        QTRSLUTB.Focus()

        LtraveTB.Text = righe(10)
        LtraveTB.Focus()
        BaseTB.Text = righe(11)
        BaseTB.Focus()
        AltezzaTB.Text = righe(12)
        AltezzaTB.Focus()
        CopriferroTB.Text = righe(13)
        CopriferroTB.Focus()
        fcmTB.Text = righe(14)
        fcmTB.Focus()
        AreaArmSUPTB.Text = righe(15)
        AreaArmSUPTB.Focus()
        AreaArmInfTB.Text = righe(16)
        AreaArmInfTB.Focus()
        AStaffeTB.Text = righe(17)
        AStaffeTB.Focus()
        alphaTB.Text = righe(18)
        alphaTB.Focus()
        SStaffeTB.Text = righe(19)
        SStaffeTB.Focus()
        fymTB.Text = righe(20)
        fymTB.Focus()
        EsTB.Text = righe(21)
        EsTB.Focus()

        ' Only the exact text "1" selects a check; any other text leaves it unselected.
        If righe(22) = "1" Then
            SelRinfFlessione.Checked = True
            RinforzoFlessione.TipRinfCB.SelectedItem = righe(24)
            RinforzoFlessione.MatRinfCB.SelectedItem = righe(25)
            RinforzoFlessione.ProdCB.SelectedItem = righe(26)
            RinforzoFlessione.EsposCB.SelectedItem = righe(27)
            RinforzoFlessione.bfTB.Text = righe(28)
            RinforzoFlessione.nsTB.Text = righe(29)
            RinforzoFlessione.lbTB.Text = righe(30)
            ' Clicks the flexural form's save button after its pickers are set, just as a user
            ' would.
            RinforzoFlessione.SaveFlessBT.PerformClick()

            If righe(23) = "1" Then
                SelRinfTaglio.Checked = True
                RinforzoTaglio.TipRinfCB.SelectedItem = righe(31)
                RinforzoTaglio.MatRinfCB.SelectedItem = righe(32)
                RinforzoTaglio.ProdCB.SelectedItem = righe(33)
                RinforzoTaglio.EsposCB.SelectedItem = righe(34)
                RinforzoTaglio.DisposCB.SelectedItem = righe(35)
                RinforzoTaglio.Dispos2CB.SelectedItem = righe(36)
                RinforzoTaglio.bfTB.Text = righe(37)
                RinforzoTaglio.nsTB.Text = righe(38)
                RinforzoTaglio.lbTB.Text = righe(39)
                RinforzoTaglio.betaTB.Text = righe(40)
                RinforzoTaglio.hwTBB.Text = righe(41)
                RinforzoTaglio.PassoTB.Text = righe(42)
                RinforzoTaglio.SaveVBT.PerformClick
            End if
        Else
            If righe(23) = "1" Then
                SelRinfTaglio.Checked = True
                RinforzoTaglio.TipRinfCB.SelectedItem = righe(24)
                RinforzoTaglio.MatRinfCB.SelectedItem = righe(25)
                RinforzoTaglio.ProdCB.SelectedItem = righe(26)
                RinforzoTaglio.EsposCB.SelectedItem = righe(27)
                RinforzoTaglio.DisposCB.SelectedItem = righe(28)
                RinforzoTaglio.Dispos2CB.SelectedItem = righe(29)
                RinforzoTaglio.bfTB.Text = righe(30)
                RinforzoTaglio.nsTB.Text = righe(31)
                RinforzoTaglio.lbTB.Text = righe(32)
                RinforzoTaglio.betaTB.Text = righe(33)
                RinforzoTaglio.hwTBB.Text = righe(34)
                RinforzoTaglio.PassoTB.Text = righe(35)
                RinforzoTaglio.SaveVBT.PerformClick
            End If
        End If
    End Sub

#End Region

#Region "AutoQTRSLU"
    ''' <summary>
    ''' Ticked, the box is locked and its value becomes QSLU times the influence area, in the N2
    ''' format. For example, 10 and 2,5 give 25,00 in a comma-decimal culture. Parse errors are
    ''' swallowed, so the box keeps its old text.
    ''' </summary>
    Private Sub AutoQTRSLU_CheckedChanged(sender As Object, e As EventArgs) Handles AutoQTRSLU.CheckedChanged
        If AutoQTRSLU.Checked = True Then
            QTRSLUTB.Enabled = False
            Try
                If QSLUTB.Text <> "" Then
                    AreaInfluenzaTB.Text = Replace(AreaInfluenzaTB.Text, ".", ",")
                    QTRSLUTB.Text = (Convert.ToDouble(QSLUTB.Text) * Convert.ToDouble(AreaInfluenzaTB.Text)).ToString("N2")
                End If
            Catch ex As Exception

            End Try
        Else
            QTRSLUTB.Enabled = True
            QTRSLUTB.Text = ""
        End If
        ' Any change to this option hides the result controls and disables the report until a
        ' check is run again.
        DetailsTaglioBT.Visible = False
        DetailsFlessione.Visible = False
        RelazioneBT.Enabled = False
        FlessioneLBL.Visible = False
        TaglioLBL.Visible = False
    End Sub
#End Region

    Private Sub QTRSLUTB_Validated(sender As Object, e As EventArgs) Handles QTRSLUTB.Validated
        ' Same dot-to-comma swap as for the area, so that a typed value parses under a
        ' comma-decimal culture.
        QTRSLUTB.Text = Replace(QTRSLUTB.Text, ".", ",")
    End Sub
#Region "Verifica M negativo"
    Private Sub VerMNEG_Click(sender As Object, e As EventArgs) Handles VerMNEG.Click
        Try
            ' These fourteen boxes must all hold text before the check runs.
            Dim txtBoxArray As Array = New DevComponents.DotNetBar.Controls.TextBoxX() {Gk1TB, Gk2TB, QkTB, QSLUTB, QTRSLUTB, LtraveTB, BaseTB, AltezzaTB, CopriferroTB, fcmTB, AreaArmSUPTB, AreaArmInfTB, fymTB, EsTB}
            Dim cont As Integer = 0

            For i = 0 To UBound(txtBoxArray)
                If String.IsNullOrEmpty(txtBoxArray(i).Text) Then
                    ' Each empty box subtracts one and each filled box adds one. The total equals
                    ' 14 only when every box is filled; with one empty box it is 12.
                    cont = cont - 1
                Else
                    cont = cont + 1
                End If
            Next

            ' The check also requires the flexural-reinforcement panel to be visible.
            If cont = UBound(txtBoxArray) + 1 And ModRinfFlessione.Visible = True Then

                Const Namax As Double = 10000 'Numero massimo di iterazioni
                Const tol As Double = 0.05 'Tolleranza

                'Coefficienti di sicurezza.
                Dim gammac As Double = 1.1
                Dim gammaf As Double = 1.1

                'Tensione di progetto del rinforzo e valore ridotto per lunghezza di ancoraggio minore di quella ottimale.
                Dim ffdd As Double = 1 / gammac * Math.Sqrt(2 * VariabiliGlobali.TFEf_Global * VariabiliGlobali.TFGFD_Global / VariabiliGlobali.TFtf_Global)
                ' ffdd is 1/γc·√(2·Ef·GFd/tf). The reduction factor is (lb/led)·(2 − lb/led). For
                ' example, lb/led = 0.5 gives 0.5·1.5 = 0.75, and lb = led gives 1.
                Dim ffddRid As Double = ffdd * (VariabiliGlobali.TFlb_Global / VariabiliGlobali.TFled_Global) * (2 - VariabiliGlobali.TFlb_Global / VariabiliGlobali.TFled_Global)

                'Energia di frattura di progetto.
                Dim ebdFRPN As Double = 1.25
                Dim GF_TLV As Double = 0.1
                ' Design fracture energy: ebd/γc·√(Ef/tf·(2·kb·GF/C)·√(fcm·fctm)), with ebd = 1.25
                ' and GF = 0.1 fixed here.
                Dim GFdFRPN As Double = ebdFRPN / gammac * Math.Sqrt(VariabiliGlobali.TFEf_Global / VariabiliGlobali.TFtf_Global * (2 * VariabiliGlobali.TFkb_Global * GF_TLV / VariabiliGlobali.TFC_Global) * Math.Sqrt(VariabiliGlobali.Tfcm_Global * VariabiliGlobali.Tfctm_Global))

                'Deformazione di progetto del rinforzo.
                Dim epsfdLim As Double = GFdFRPN / VariabiliGlobali.TFEf_Global
                ' The design strain is the smaller of the material limit η·εfk/γc and the
                ' debonding limit GFd/Ef. It is stored in VariabiliGlobali before the neutral-axis
                ' searches below.
                Dim epsfdFRPN As Double = Math.Min(VariabiliGlobali.TFeta_Global * VariabiliGlobali.TFepsfk_Global / gammac, epsfdLim)
                VariabiliGlobali.TFepsfd_Global = epsfdFRPN

                'Momento sollecitante negativo in funzione dei vincoli.
                Dim MsdN As Double
                Dim Q As Double
                Q = Convert.ToDouble(QTRSLUTB.Text)
                ' Negative support moment: qL²/12 for fixed-fixed, qL²/8 for fixed-pinned, and
                ' zero for simply supported. For example, Q = 20 and Tl = 500 give 20·25/12 ≈
                ' 41.67 or 20·25/8 = 62.5. Any other selection leaves the global moment unchanged.
                If VincoliCB.SelectedItem = "Appoggio-appoggio" Then
                    MsdN = 0
                    VariabiliGlobali.TFMsdN_Global = MsdN
                ElseIf VincoliCB.SelectedItem = "Incastro-incastro" Then
                    MsdN = Q * (VariabiliGlobali.Tl_Global / 100) ^ 2 / 12
                    VariabiliGlobali.TFMsdN_Global = MsdN
                ElseIf VincoliCB.SelectedItem = "Incastro-appoggio" Then
                    MsdN = Q * (VariabiliGlobali.Tl_Global / 100) ^ 2 / 8
                    VariabiliGlobali.TFMsdN_Global = MsdN
                End If

                'Ricerca dell'asse neutro.
                Dim fLow, fSup, Low, Sup, fLow2, fSup2, Low2, Sup2, conta, conta2 As Double
                ' The search interval for the neutral axis is from 0 up to ten times Th_Global.
                Dim dFRPN As Double = VariabiliGlobali.Th_Global * 10

                'Rottura lato rinforzo.
                Low = 0
                Sup = dFRPN - 1
                fLow = fFRPN(Low)
                fSup = fFRPN(Sup)
                conta = 0
                ' Chord iteration with Low fixed: each step moves Sup to where the line through
                ' (Low, fLow) and (Sup, fSup) crosses zero. It runs only if the endpoint values
                ' differ in sign. It stops when |f| ≤ 0.05 or after 10000 steps.
                If fLow * fSup < 0 Then
                    Do
                        Sup = Low - (Sup - Low) / (fSup - fLow) * fLow
                        fSup = fFRPN(Sup)
                        conta += 1
                        If conta > Namax Then
                            Exit Do
                        End If
                    Loop Until Math.Abs(fSup) <= tol
                End If

                'Rottura lato calcestruzzo.
                Low2 = 0.1
                Sup2 = dFRPN
                fLow2 = fCLSN(Low2)
                fSup2 = fCLSN(Sup2)
                conta2 = 0
                If fLow2 * fSup2 < 0 Then
                    Do
                        Sup2 = Low2 - (Sup2 - Low2) / (fSup2 - fLow2) * fLow2
                        fSup2 = fCLSN(Sup2)
                        conta2 += 1
                        If conta2 > Namax Then
                            Exit Do
                        End If
                    Loop Until Math.Abs(fSup2) <= tol
                End If

                ' Math.Min returns NaN if either argument is NaN. A NaN concrete value therefore
                ' falls back to the FRP-side moment instead.
                If Not Double.IsNaN(MrdCLSN_Local) Then
                    VariabiliGlobali.TFMrdN_Global = Math.Min(MrdFRPN_Local, MrdCLSN_Local)
                Else
                    VariabiliGlobali.TFMrdN_Global = MrdFRPN_Local
                End If

                Console.WriteLine("Mrd: " & VariabiliGlobali.TFMrdN_Global)
                Console.WriteLine("MrdFRP:" & MrdFRPN_Local)
                Console.WriteLine("MrdCLS: " & MrdCLSN_Local)

                DetailsMNEG.Visible = True
                ' A strictly smaller acting moment passes; equality fails. The longer failure text
                ' is placed further left.
                If (VariabiliGlobali.TFMsdN_Global < VariabiliGlobali.TFMrdN_Global) Then
                    MNegLBL.Visible = True
                    MNegLBL.Text = "VERIFICA SODDISFATTA"
                    MNegLBL.ForeColor = Color.Green
                    MNegLBL.Location = New Point(19, 53)
                ElseIf VariabiliGlobali.TFMsdN_Global >= VariabiliGlobali.TFMrdN_Global Then
                    MNegLBL.Visible = True
                    MNegLBL.Text = "VERIFICA NON SODDISFATTA"
                    MNegLBL.ForeColor = Color.Red
                    MNegLBL.Location = New Point(6, 53)
                End If
                ' Enabling this button also enables the report menu item.
                RelazioneBT.Enabled = True

            Else
                MessageBoxEx.EnableGlass = False
                MessageBoxEx.ButtonsDividerVisible = False
                MessageBoxEx.Show("Compilare i campi vuoti.", "ATTENZIONE")
                For i = 0 To UBound(txtBoxArray)
                    If String.IsNullOrEmpty(txtBoxArray(i).Text) Then
                        txtBoxArray(i).Focus()
                        Exit For
                    End If
                Next
                Exit Sub
            End If
        Catch ex As Exception
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.ButtonsDividerVisible = False
            MessageBoxEx.Show("Impossibile eseguire la verifica.")
        End Try
    End Sub
#End Region

    Private Sub DetailsMNEG_Click(sender As Object, e As EventArgs) Handles DetailsMNEG.Click
        ' Opens the details form for the negative-moment check.
        DettagliMNEGTrave.Show()
    End Sub

#Region "Crea relazione da barra comandi"
    Private Sub RelazioneToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RelazioneToolStripMenuItem.Click
        ' The report item does nothing until a check has enabled RelazioneBT.
        If RelazioneBT.Enabled Then
            RelazioneBT.PerformClick()
        End If
    End Sub
#End Region
End Class
