' Collects the fiber reinforcement choice for one joint check and stores it in shared globals used
' elsewhere. Load fills the type and material lists from files under bin\system; selecting a
' material runs SelRinf, which fills ProdCB, and selecting a product reads its four mechanical
' values from propmeccrinf.velvodor. Three mode flags, oTamponatura, oTaglioPannelloNodo and
' oTaglioPannelloNodoI, decide which family of globals (NE_G_PAR, NE_G_RN or NI_G_RN) receives
' values and which parent form is updated. Saving parses the typed fields, sets eta from exposure
' and material, hides the form and clears all three flags.
Imports System.Math

Public Class RinforzoNodo2
    ''' <summary>
    ''' Rebuilds ProdCB from the product file for the current type and material and picks a default
    ''' product; selecting it fires ProdCB_SelectedIndexChanged, which loads that product's values.
    ''' Fabric files carry the TPN suffix, pultruded ones do not. A missing file, or a list too
    ''' short for the chosen index, raises an error that the empty Catch swallows, leaving ProdCB
    ''' without a new selection.
    ''' </summary>
    Private Function SelRinf()
        Try


            ' The material name is spliced straight into the file name, so the list entries must
            ' match the file names, e.g. Carbonio gives tessuti_CarbonioTPN.velvodor.
            Dim dirTess As String = "" & My.Application.Info.DirectoryPath & "\bin\system\tessuti_" & MatRinfCB.SelectedItem & "TPN.velvodor"
            Dim dirPult As String = "" & My.Application.Info.DirectoryPath & "\bin\system\pultrusi_" & MatRinfCB.Text & ".velvodor"


            If TipRinfCB.SelectedItem = "Tessuto" Then
                Dim SR As New System.IO.StreamReader(dirTess)
                ProdCB.Items.Clear()
                Do While SR.EndOfStream = False
                    ProdCB.Items.Add(SR.ReadLine)
                Loop
                SR.Close()

                ' For carbon fabric the default depends on the mode: the infill mode takes the
                ' second product and the joint-panel modes the first, so Items(1) needs at least
                ' two lines in the file. With no flag set, nothing is selected.
                If MatRinfCB.SelectedItem = "Carbonio" Then
                    If oTamponatura = True Then
                        ProdCB.SelectedItem = ProdCB.Items(1)
                    ElseIf oTaglioPannelloNodo Then
                        ProdCB.SelectedItem = ProdCB.Items(0)
                    ElseIf oTaglioPannelloNodoI Then
                        ProdCB.SelectedItem = ProdCB.Items(0)
                    End If
                ElseIf MatRinfCB.SelectedItem = "Aramide" OrElse MatRinfCB.SelectedItem = "Vetro" Then
                    ProdCB.SelectedItem = ProdCB.Items(0)
                End If
            End If
            If TipRinfCB.SelectedItem = "Pultruso" Then
                Dim SR As New System.IO.StreamReader(dirPult)
                ProdCB.Items.Clear()
                Do While SR.EndOfStream = False
                    ProdCB.Items.Add(SR.ReadLine)
                Loop
                SR.Close()
                ProdCB.SelectedItem = ProdCB.Items(0)
            End If

        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Order matters here: selecting the first type fires TipRinfCB_SelectedIndexChanged, which
    ''' loads matrinf_&lt;type&gt;.velvodor, and the lines after then replace that list with the TPN
    ''' file; selecting the first material in turn runs SelRinf.
    ''' </summary>
    Private Sub RinforzoNodo2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim SR0 As New System.IO.StreamReader("" & My.Application.Info.DirectoryPath & "\bin\system\tiprinfT.velvodor")
            TipRinfCB.Items.Clear()
            Do While SR0.EndOfStream = False
                TipRinfCB.Items.Add(SR0.ReadLine)
            Loop
            SR0.Close()
            TipRinfCB.SelectedItem = TipRinfCB.Items(0)

            Dim dirMatRinf As String = "" & My.Application.Info.DirectoryPath & "\bin\system\matrinf_" & TipRinfCB.Text & "TPN.velvodor"
            Dim SR00 As New System.IO.StreamReader(dirMatRinf)
            MatRinfCB.Items.Clear()
            Do While SR00.EndOfStream = False
                MatRinfCB.Items.Add(SR00.ReadLine)
            Loop
            SR00.Close()
            MatRinfCB.SelectedItem = MatRinfCB.Items(0)

            ' The fixed lists are appended without Clear, so they rely on Load running once per
            ' form instance.
            bfCB.Items.Add("50")
            bfCB.Items.Add("60")
            bfCB.Items.Add("80")
            bfCB.Items.Add("100")
            bfCB.Items.Add("120")
            bfCB.Items.Add("150")
            bfCB.SelectedItem = bfCB.Items(0)

            EsposCB.Items.Add("Interna")
            EsposCB.Items.Add("Esterna")
            EsposCB.Items.Add("Ambiente aggressivo")
            EsposCB.SelectedItem = EsposCB.Items(0)

            ProtettiviCB.Items.Add("SI")
            ProtettiviCB.Items.Add("NO")
            ProtettiviCB.SelectedItem = ProtettiviCB.Items(1)

            Dim cat As Double
            Dim sfav As Double
            Dim aa As Double
            ' The angle, in degrees as the label and RinforzoNodo's 30, is Atan of the smaller of
            ' the two PI_H and PS_H values over T_H: 400 over 500 gives 38.66. A top-floor
            ' ("Ultimo") joint has no upper column, so the lower column's PI_H alone is taken. If
            ' T_H is zero the ratio is infinite and the result is 90. In the infill mode aa stays 0.
            If oTaglioPannelloNodo Then
                cat = NE_G_T_H
                sfav = If(RinforzoNodi.CB_Piano.SelectedItem = "Ultimo", NE_G_PI_H, Min(NE_G_PI_H, NE_G_PS_H))
                aa = Atan(sfav / cat) * 180 / PI
            ElseIf oTaglioPannelloNodoI Then
                cat = NI_G_T_H
                sfav = If(FRM_NodoInterno.CB_Piano.SelectedItem = "Ultimo", NI_G_PI_H, Min(NI_G_PI_H, NI_G_PS_H))
                aa = Atan(sfav / cat) * 180 / PI
            End If


            ' Formatted to two decimals with the current culture's separator; SaveRinfBT_Click
            ' reads this text back as gamma unless the user edits it.
            gammaTB.Text = (aa).ToString("N2")


            ' Runs SelRinf again after the angle is set, reloading ProdCB and re-firing the
            ' product lookup.
            SelRinf()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads the material list for the chosen type from the file without the TPN suffix and selects
    ''' the first entry, which runs SelRinf. There is no Try here, so an error passes to the caller;
    ''' when fired from Load, Load's Catch then skips the rest of Load.
    ''' </summary>
    Private Sub TipRinfCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TipRinfCB.SelectedIndexChanged
        Dim dirMatRinf As String = "" & My.Application.Info.DirectoryPath & "\bin\system\matrinf_" & TipRinfCB.Text & ".velvodor"
        Dim SR00 As New System.IO.StreamReader(dirMatRinf)
        MatRinfCB.Items.Clear()
        Do While SR00.EndOfStream = False
            MatRinfCB.Items.Add(SR00.ReadLine)
        Loop
        SR00.Close()
        MatRinfCB.SelectedItem = MatRinfCB.Items(0)
    End Sub

    Private Sub MatRinfCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MatRinfCB.SelectedIndexChanged
        SelRinf()
    End Sub

    ''' <summary>
    ''' Scans propmeccrinf.velvodor for lines of the form name|Ef|ffk|tf|epsfk whose first field
    ''' equals the selected product, e.g. a line A|1|2|3|4 puts 1 in EfTB and 2 in ffkTB. The loop
    ''' does not stop at a match, so a later line with the same name overwrites an earlier one.
    ''' </summary>
    Private Sub ProdCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ProdCB.SelectedIndexChanged
        Try
            Dim SR As New System.IO.StreamReader("" & My.Application.Info.DirectoryPath & "\bin\system\propmeccrinf.velvodor")
            Dim Linea As String = ""
            Do While SR.EndOfStream = False
                Linea = SR.ReadLine
                Dim var() As String = Linea.Split("|"c)
                If ProdCB.SelectedItem = var(0) Then
                    EfTB.Text = var(1)
                    ffkTB.Text = var(2)
                    tfTB.Text = var(3)
                    epsfkTB.Text = var(4)
                    ' The flags are tested independently, so the values go to the globals of
                    ' whichever mode is set; with no flag set only the text boxes change. A line
                    ' with too few fields or a non-numeric field ends the scan in the empty Catch.
                    If oTamponatura = True Then
                        NE_G_PAR_Ef = Convert.ToDouble(var(1))
                        NE_G_PAR_ffk = Convert.ToDouble(var(2))
                        NE_G_PAR_tf = Convert.ToDouble(var(3))
                        NE_G_PAR_epsfk = Convert.ToDouble(var(4))
                    End If
                    If oTaglioPannelloNodo Then
                        NE_G_RN_Ef = Convert.ToDouble(var(1))
                        NE_G_RN_ffk = Convert.ToDouble(var(2))
                        NE_G_RN_tf = Convert.ToDouble(var(3))
                        NE_G_RN_epsfk = Convert.ToDouble(var(4))
                    End If
                    If oTaglioPannelloNodoI Then
                        NI_G_RN_Ef = Convert.ToDouble(var(1))
                        NI_G_RN_ffk = Convert.ToDouble(var(2))
                        NI_G_RN_tf = Convert.ToDouble(var(3))
                        NI_G_RN_epsfk = Convert.ToDouble(var(4))
                    End If
                End If
            Loop
            SR.Close()
        Catch ex As Exception

        End Try


    End Sub

    Private Sub SaveRinfBT_Click(sender As Object, e As EventArgs) Handles SaveRinfBT.Click
        Try
            If oTamponatura = True Then
                bfTB.Text = Replace(bfTB.Text, ".", ",")
                ' Only the infill mode reads a width from bfTB; the joint-panel modes store ns and
                ' gamma alone.
                NE_G_PAR_bf = Convert.ToDouble(bfTB.Text)

                nsTB.Text = Replace(nsTB.Text, ".", ",")
                NE_G_PAR_ns = Convert.ToDouble(nsTB.Text)

                gammaTB.Text = Replace(gammaTB.Text, ".", ",")
                NE_G_PAR_gamma = Convert.ToDouble(gammaTB.Text)

                RinforzoNodi.AzTampBT.Visible = True

            ElseIf oTaglioPannelloNodo Then

                nsTB.Text = Replace(nsTB.Text, ".", ",")
                NE_G_RN_ns = Convert.ToDouble(nsTB.Text)

                gammaTB.Text = Replace(gammaTB.Text, ".", ",")
                NE_G_RN_gamma = Convert.ToDouble(gammaTB.Text)

                RinforzoNodi.TaglioPannNodoBT.Visible = True

            ElseIf oTaglioPannelloNodoI Then

                nsTB.Text = Replace(nsTB.Text, ".", ",")
                NI_G_RN_ns = Convert.ToDouble(nsTB.Text)

                gammaTB.Text = Replace(gammaTB.Text, ".", ",")
                NI_G_RN_gamma = Convert.ToDouble(gammaTB.Text)

                FRM_NodoInterno.TaglioPannNodoBT.Visible = True

            End If

            ' eta is looked up from exposure and material, e.g. Esterna with Vetro gives 0.65, and
            ' the same table is repeated for each mode. An exposure or material outside the table
            ' leaves the previous eta unchanged.
            If oTamponatura = True Then
                If EsposCB.SelectedItem = "Interna" Then
                    If MatRinfCB.SelectedItem = "Carbonio" Then
                        NE_G_PAR_eta = 0.95
                    ElseIf MatRinfCB.SelectedItem = "Vetro" Then
                        NE_G_PAR_eta = 0.75
                    ElseIf MatRinfCB.SelectedItem = "Aramide" Then
                        NE_G_PAR_eta = 0.85
                    End If
                ElseIf EsposCB.SelectedItem = "Esterna" Then
                    If MatRinfCB.SelectedItem = "Carbonio" Then
                        NE_G_PAR_eta = 0.85
                    ElseIf MatRinfCB.SelectedItem = "Vetro" Then
                        NE_G_PAR_eta = 0.65
                    ElseIf MatRinfCB.SelectedItem = "Aramide" Then
                        NE_G_PAR_eta = 0.75
                    End If
                ElseIf EsposCB.SelectedItem = "Ambiente aggressivo" Then
                    If MatRinfCB.SelectedItem = "Carbonio" Then
                        NE_G_PAR_eta = 0.85
                    ElseIf MatRinfCB.SelectedItem = "Vetro" Then
                        NE_G_PAR_eta = 0.7
                    ElseIf MatRinfCB.SelectedItem = "Aramide" Then
                        NE_G_PAR_eta = 0.5
                    End If
                End If
            End If
            If oTaglioPannelloNodo Then
                If EsposCB.SelectedItem = "Interna" Then
                    If MatRinfCB.SelectedItem = "Carbonio" Then
                        NE_G_RN_eta = 0.95
                    ElseIf MatRinfCB.SelectedItem = "Vetro" Then
                        NE_G_RN_eta = 0.75
                    ElseIf MatRinfCB.SelectedItem = "Aramide" Then
                        NE_G_RN_eta = 0.85
                    End If
                ElseIf EsposCB.SelectedItem = "Esterna" Then
                    If MatRinfCB.SelectedItem = "Carbonio" Then
                        NE_G_RN_eta = 0.85
                    ElseIf MatRinfCB.SelectedItem = "Vetro" Then
                        NE_G_RN_eta = 0.65
                    ElseIf MatRinfCB.SelectedItem = "Aramide" Then
                        NE_G_RN_eta = 0.75
                    End If
                ElseIf EsposCB.SelectedItem = "Ambiente aggressivo" Then
                    If MatRinfCB.SelectedItem = "Carbonio" Then
                        NE_G_RN_eta = 0.85
                    ElseIf MatRinfCB.SelectedItem = "Vetro" Then
                        NE_G_RN_eta = 0.7
                    ElseIf MatRinfCB.SelectedItem = "Aramide" Then
                        NE_G_RN_eta = 0.5
                    End If
                End If
                ' Hides the previous verification display on the parent and enables VerifBT so the
                ' check can be run again with these values; any failure here is ignored.
                Try
                    RinforzoNodi.VerLBL.Visible = False
                    RinforzoNodi.DetailsVerificheNodiBT.Visible = False
                    RinforzoNodi.VerifBT.Enabled = True
                Catch ex As Exception
                End Try

            End If

            If oTaglioPannelloNodoI Then
                If EsposCB.SelectedItem = "Interna" Then
                    If MatRinfCB.SelectedItem = "Carbonio" Then
                        NI_G_RN_eta = 0.95
                    ElseIf MatRinfCB.SelectedItem = "Vetro" Then
                        NI_G_RN_eta = 0.75
                    ElseIf MatRinfCB.SelectedItem = "Aramide" Then
                        NI_G_RN_eta = 0.85
                    End If
                ElseIf EsposCB.SelectedItem = "Esterna" Then
                    If MatRinfCB.SelectedItem = "Carbonio" Then
                        NI_G_RN_eta = 0.85
                    ElseIf MatRinfCB.SelectedItem = "Vetro" Then
                        NI_G_RN_eta = 0.65
                    ElseIf MatRinfCB.SelectedItem = "Aramide" Then
                        NI_G_RN_eta = 0.75
                    End If
                ElseIf EsposCB.SelectedItem = "Ambiente aggressivo" Then
                    If MatRinfCB.SelectedItem = "Carbonio" Then
                        NI_G_RN_eta = 0.85
                    ElseIf MatRinfCB.SelectedItem = "Vetro" Then
                        NI_G_RN_eta = 0.7
                    ElseIf MatRinfCB.SelectedItem = "Aramide" Then
                        NI_G_RN_eta = 0.5
                    End If
                End If

                Try
                    FRM_NodoInterno.VerLBL.Visible = False
                    FRM_NodoInterno.DetailsVerificheNodiBT.Visible = False
                    FRM_NodoInterno.VerifBT.Enabled = True
                Catch ex As Exception
                End Try
            End If

            ' Hiding instead of closing keeps the instance and does not fire RinforzoNodo2_Closed,
            ' so the parent checkbox stays checked. The three flags are then cleared so no mode
            ' stays active after saving.
            Me.Hide()
            oTamponatura = 0
            oTaglioPannelloNodo = False
            oTaglioPannelloNodoI = False

        Catch ex As Exception
            TopMost = False
            DevComponents.DotNetBar.MessageBoxEx.EnableGlass = False
            DevComponents.DotNetBar.MessageBoxEx.ButtonsDividerVisible = False
            Dim mb As Integer
            ' After OK, focus moves to nsTB only if it is empty; otherwise the form just stays
            ' open for correction.
            mb = DevComponents.DotNetBar.MessageBoxEx.Show("Compilare i campi vuoti.", "ATTENZIONE", MessageBoxButtons.OK)

            If mb = DialogResult.OK Then
                If nsTB.Text = "" Then nsTB.Focus() : Exit Sub
            End If


        End Try
    End Sub

    ''' <summary>
    ''' Reached only when the form is closed rather than saved. It unchecks TagPannNodoCB on the
    ''' parent chosen by the flags, with oRinforzoNodi tested before oNodoInterno.
    ''' </summary>
    Private Sub RinforzoNodo2_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        Try
            If oRinforzoNodi Then
                RinforzoNodi.TagPannNodoCB.Checked = False
            ElseIf oNodoInterno Then
                FRM_NodoInterno.TagPannNodoCB.Checked = False
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
