' Lets the user pick a reinforcement type, material and product from text lists under bin\system,
' then shows that product's mechanical properties and, on save, stores them with bf, ns, gamma and
' an eta factor in shared globals. Which globals get written, and which owner form (RinforzoNodi
' or FRM_NodoInterno) is updated, depends on the mode flags oRinforzoNodi, oNodoInterno,
' oTamponatura, oTamponaturaI, oTaglioPannelloNodo and oTaglioPannelloNodoI as they stand when the
' form is used. Control runs as a chain of selection events: type list, then material list, then
' SelRinf fills products, then ProdCB_SelectedIndexChanged reads the properties file. Saving hides
' the form and clears the case flags.
Imports System.IO
Imports DevComponents.DotNetBar

Public Class RinforzoNodo
    ''' <summary>
    ''' Fills ProdCB from a file named after the chosen type and material, then selects a default
    ''' product; that selection fires ProdCB_SelectedIndexChanged, which loads the properties. For
    ''' "Tessuto" with material "Carbonio" the file is bin\system\tessuti_CarbonioN.velvodor; for
    ''' "Pultruso" it is pultrusi_&lt;material&gt;.velvodor. Any failure, such as a missing file or
    ''' a list shorter than the chosen index, ends the method silently through the empty Catch.
    ''' </summary>
    Private Function SelRinf()
        Try

            Dim PathFaccia As String = My.Application.Info.DirectoryPath & "\bin\system\tessuti_" & MatRinfCB.SelectedItem & "N.velvodor"
            Dim PathPultruso As String = My.Application.Info.DirectoryPath & "\bin\system\pultrusi_" & MatRinfCB.Text & ".velvodor"

            If TipRinfCB.SelectedItem = "Tessuto" Then
                Dim RS As New StreamReader(PathFaccia)
                ProdCB.Items.Clear()
                Do Until RS.EndOfStream
                    ProdCB.Items.Add(RS.ReadLine)
                Loop
                RS.Close()

                ' For carbon fabric the default depends on the flags, tested in this order so the
                ' first match wins: oTamponatura = -1 or oTamponaturaI picks the second line of
                ' the file and oTaglioPannelloNodo picks the fifth. If none holds, no product is
                ' selected.
                If MatRinfCB.SelectedItem = "Carbonio" Then
                    If oTamponatura = -1 Then
                        ProdCB.SelectedItem = ProdCB.Items(1)
                    ElseIf oTaglioPannelloNodo = True Then
                        ProdCB.SelectedItem = ProdCB.Items(4)
                    ElseIf oTamponaturaI = True Then
                        ProdCB.SelectedItem = ProdCB.Items(1)
                    End If
                ElseIf MatRinfCB.SelectedItem = "Aramide" OrElse MatRinfCB.SelectedItem = "Vetro" Then
                    ' Aramid and glass fabric always default to the first line of their file.
                    ProdCB.SelectedItem = ProdCB.Items(0)
                End If

            End If

            If TipRinfCB.SelectedItem = "Pultruso" Then

                Dim RS As New StreamReader(PathPultruso)
                ProdCB.Items.Clear()
                Do Until RS.EndOfStream
                    ProdCB.Items.Add(RS.ReadLine)
                Loop
                RS.Close()

                ' Pultruded products always default to the first line.
                ProdCB.SelectedItem = ProdCB.Items(0)
            End If

        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Setup order matters because each selection below cascades through the event handlers into
    ''' the next list. An exception raised inside one of those handlers unwinds into this Try and
    ''' skips the remaining setup.
    ''' </summary>
    Private Sub RinforzoNodo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try


            Dim TRS As New StreamReader(My.Application.Info.DirectoryPath & "\bin\system\tiprinfT.velvodor")
            TipRinfCB.Items.Clear()
            Do Until TRS.EndOfStream
                TipRinfCB.Items.Add(TRS.ReadLine)
            Loop
            TRS.Close()

            ' Setting the type fires TipRinfCB_SelectedIndexChanged, which loads the materials
            ' without "N" and selects the first one.
            TipRinfCB.SelectedItem = TipRinfCB.Items(0)

            ' This reload replaces the materials that selecting item 0 above loaded from
            ' matrinf_<type>.velvodor. The dialog opens with the "N" list, while later type changes
            ' load the list without "N".
            Dim PathTessutoF As String = My.Application.Info.DirectoryPath & "\bin\system\matrinf_" & TipRinfCB.Text & "N.velvodor"
            Dim Path13F As New StreamReader(PathTessutoF)
            MatRinfCB.Items.Clear()
            Do Until Path13F.EndOfStream
                MatRinfCB.Items.Add(Path13F.ReadLine)
            Loop
            Path13F.Close()

            ' SelRinf is also called explicitly at the end, so the product list matches the final
            ' material even if this selection does not raise MatRinfCB_SelectedIndexChanged.
            MatRinfCB.SelectedItem = MatRinfCB.Items(0)


            ' Offers six fixed widths, with 50 as the default.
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

            ' Exposure defaults to "Interna", which selects the first row of the eta table in
            ' SaveRinfBT_Click.
            EsposCB.SelectedItem = EsposCB.Items(0)

            ProtettiviCB.Items.Add("SI")
            ProtettiviCB.Items.Add("NO")

            ProtettiviCB.SelectedItem = ProtettiviCB.Items(1)

            ' Gamma is fixed at 30 and cannot be edited, but it is still parsed on save like the
            ' other fields.
            gammaTB.Enabled = False
            gammaTB.Text = "30"
            SelRinf()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the materials from matrinf_&lt;type&gt;.velvodor without the "N" suffix. For
    ''' example, "Pultruso" reads matrinf_Pultruso.velvodor. This handler has no Try, so a missing
    ''' file throws to whatever set the selection.
    ''' </summary>
    Private Sub TipRinfCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TipRinfCB.SelectedIndexChanged
        Dim PathProd As String = My.Application.Info.DirectoryPath & "\bin\system\matrinf_" & TipRinfCB.Text & ".velvodor"
        Dim SR As New StreamReader(PathProd)
        MatRinfCB.Items.Clear()
        Do Until SR.EndOfStream
            MatRinfCB.Items.Add(SR.ReadLine)
        Loop
        SR.Close()

        ' Selecting the first material fires MatRinfCB_SelectedIndexChanged and refreshes the
        ' products.
        MatRinfCB.SelectedItem = MatRinfCB.Items(0)

    End Sub
    Private Sub MatRinfCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MatRinfCB.SelectedIndexChanged
        SelRinf()
    End Sub

    ''' <summary>
    ''' Each line of propmeccrinf.velvodor is split on "|" as name, Ef, ffk, tf, epsfk. The line
    ''' whose first field equals the selected product fills the four text boxes and is copied into
    ''' every global set whose flag is on. The flags are tested independently, so several sets can
    ''' be written from one line. The scan reads to the end of the file, so a later duplicate name
    ''' overwrites an earlier one. A line with fewer than five fields, or a value that does not
    ''' parse, throws and ends the scan in the empty Catch.
    ''' </summary>
    Private Sub ProdCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ProdCB.SelectedIndexChanged

        Try
            Dim SR As New StreamReader(My.Application.Info.DirectoryPath & "\bin\system\propmeccrinf.velvodor")

            Dim riga As String = ""

            Do Until SR.EndOfStream
                riga = SR.ReadLine
                Dim FR() As String = riga.Split("|"c)

                If ProdCB.SelectedItem = FR(0) Then
                    EfTB.Text = FR(1)
                    ffkTB.Text = FR(2)
                    tfTB.Text = FR(3)
                    epsfkTB.Text = FR(4)

                    If oTamponatura = -1 Then
                        NE_G_PAR_Ef = Convert.ToDouble(FR(1))
                        NE_G_PAR_ffk = Convert.ToDouble(FR(2))
                        NE_G_PAR_tf = Convert.ToDouble(FR(3))
                        NE_G_PAR_epsfk = Convert.ToDouble(FR(4))
                    End If

                    If oTamponaturaI = True Then
                        NI_G_PAR_Ef = Convert.ToDouble(FR(1))
                        NI_G_PAR_ffk = Convert.ToDouble(FR(2))
                        NI_G_PAR_tf = Convert.ToDouble(FR(3))
                        NI_G_PAR_epsfk = Convert.ToDouble(FR(4))
                    End If

                    If oTaglioPannelloNodo = True Then
                        NE_G_RN_Ef = Convert.ToDouble(FR(1))
                        NE_G_RN_ffk = Convert.ToDouble(FR(2))
                        NE_G_RN_tf = Convert.ToDouble(FR(3))
                        NE_G_RN_epsfk = Convert.ToDouble(FR(4))
                    End If

                    If oTaglioPannelloNodoI = True Then
                        NI_G_RN_Ef = Convert.ToDouble(FR(1))
                        NI_G_RN_ffk = Convert.ToDouble(FR(2))
                        NI_G_RN_tf = Convert.ToDouble(FR(3))
                        NI_G_RN_epsfk = Convert.ToDouble(FR(4))
                    End If

                End If


            Loop
            SR.Close()

        Catch ex As Exception
        End Try


    End Sub

    Private Sub SaveRinfBT_Click(sender As Object, e As EventArgs) Handles SaveRinfBT.Click
        Try
            If oRinforzoNodi = True Then

                If oTamponatura = -1 Then
                    bfTB.Text = Replace(bfTB.Text, ".", ",")
                    NE_G_PAR_bf = Convert.ToDouble(bfTB.Text)

                    nsTB.Text = Replace(nsTB.Text, ".", ",")
                    NE_G_PAR_ns = Convert.ToDouble(nsTB.Text)

                    gammaTB.Text = Replace(gammaTB.Text, ".", ",")
                    NE_G_PAR_gamma = Convert.ToDouble(gammaTB.Text)

                    RinforzoNodi.AzTampBT.Visible = True
                End If


                If oTaglioPannelloNodo = True Then
                    bfTB.Text = Replace(bfTB.Text, ".", ",")
                    NE_G_RN_bf = Convert.ToDouble(bfTB.Text)

                    nsTB.Text = Replace(nsTB.Text, ".", ",")
                    NE_G_RN_ns = Convert.ToDouble(nsTB.Text)

                    gammaTB.Text = Replace(gammaTB.Text, ".", ",")
                    NE_G_RN_gamma = Convert.ToDouble(gammaTB.Text)

                    RinforzoNodi.TaglioPannNodoBT.Visible = True
                End If

                ' The eta table by exposure and material (Carbonio / Vetro / Aramide) is Interna
                ' 0.95 / 0.75 / 0.85, Esterna 0.85 / 0.65 / 0.75, and Ambiente aggressivo 0.85 /
                ' 0.7 / 0.5. For example, Esterna with Vetro gives 0.65. A material outside these
                ' three leaves eta at its previous value.
                If oTamponatura = -1 Then
                    If EsposCB.SelectedItem = "Interna" Then
                        If MatRinfCB.SelectedItem = "Carbonio" Then
                            NE_G_PAR_eta = 0.95
                        End If
                        If MatRinfCB.SelectedItem = "Vetro" Then
                            NE_G_PAR_eta = 0.75
                        End If
                        If MatRinfCB.SelectedItem = "Aramide" Then
                            NE_G_PAR_eta = 0.85
                        End If
                    ElseIf EsposCB.SelectedItem = "Esterna" Then
                        If MatRinfCB.SelectedItem = "Carbonio" Then
                            NE_G_PAR_eta = 0.85
                        End If
                        If MatRinfCB.SelectedItem = "Vetro" Then
                            NE_G_PAR_eta = 0.65
                        End If
                        If MatRinfCB.SelectedItem = "Aramide" Then
                            NE_G_PAR_eta = 0.75
                        End If
                    ElseIf EsposCB.SelectedItem = "Ambiente aggressivo" Then
                        If MatRinfCB.SelectedItem = "Carbonio" Then
                            NE_G_PAR_eta = 0.85
                        End If
                        If MatRinfCB.SelectedItem = "Vetro" Then
                            NE_G_PAR_eta = 0.7
                        End If
                        If MatRinfCB.SelectedItem = "Aramide" Then
                            NE_G_PAR_eta = 0.5
                        End If
                    End If

                End If


                ' Uses the same table as the case above, but writes NE_G_RN_eta.
                If oTaglioPannelloNodo = True Then
                    If EsposCB.SelectedItem = "Interna" Then
                        If MatRinfCB.SelectedItem = "Carbonio" Then
                            NE_G_RN_eta = 0.95
                        End If
                        If MatRinfCB.SelectedItem = "Vetro" Then
                            NE_G_RN_eta = 0.75
                        End If
                        If MatRinfCB.SelectedItem = "Aramide" Then
                            NE_G_RN_eta = 0.85
                        End If
                    ElseIf EsposCB.SelectedItem = "Esterna" Then
                        If MatRinfCB.SelectedItem = "Carbonio" Then
                            NE_G_RN_eta = 0.85
                        End If
                        If MatRinfCB.SelectedItem = "Vetro" Then
                            NE_G_RN_eta = 0.65
                        End If
                        If MatRinfCB.SelectedItem = "Aramide" Then
                            NE_G_RN_eta = 0.75
                        End If
                    ElseIf EsposCB.SelectedItem = "Ambiente aggressivo" Then
                        If MatRinfCB.SelectedItem = "Carbonio" Then
                            NE_G_RN_eta = 0.85
                        End If
                        If MatRinfCB.SelectedItem = "Vetro" Then
                            NE_G_RN_eta = 0.7
                        End If
                        If MatRinfCB.SelectedItem = "Aramide" Then
                            NE_G_RN_eta = 0.5
                        End If
                    End If
                End If

                ' Hiding rather than closing keeps this instance alive and skips
                ' RinforzoNodo_Closed. The flags are reset so that the next use starts with no
                ' case selected; oTamponatura is numeric and goes back to 0.
                Me.Hide()
                oTamponatura = 0
                oTaglioPannelloNodo = False


                ' Clears any earlier verification result on the owner form and enables a new
                ' verification, since the stored data has changed.
                RinforzoNodi.VerLBL.Visible = False
                RinforzoNodi.DetailsVerificheNodiBT.Visible = False
                RinforzoNodi.VerifBT.Enabled = True

            ElseIf oNodoInterno = True Then
                ' Follows the same steps as the RinforzoNodi branch, but writes the NI_ globals
                ' and updates FRM_NodoInterno.
                If oTamponaturaI = True Then
                    bfTB.Text = Replace(bfTB.Text, ".", ",")
                    NI_G_PAR_bf = Convert.ToDouble(bfTB.Text)

                    nsTB.Text = Replace(nsTB.Text, ".", ",")
                    NI_G_PAR_ns = Convert.ToDouble(nsTB.Text)

                    gammaTB.Text = Replace(gammaTB.Text, ".", ",")
                    NI_G_PAR_gamma = Convert.ToDouble(gammaTB.Text)

                    FRM_NodoInterno.AzTampBT.Visible = True
                End If


                If oTaglioPannelloNodoI = True Then
                    bfTB.Text = Replace(bfTB.Text, ".", ",")
                    NI_G_RN_bf = Convert.ToDouble(bfTB.Text)

                    nsTB.Text = Replace(nsTB.Text, ".", ",")
                    NI_G_RN_ns = Convert.ToDouble(nsTB.Text)

                    gammaTB.Text = Replace(gammaTB.Text, ".", ",")
                    NI_G_RN_gamma = Convert.ToDouble(gammaTB.Text)

                    FRM_NodoInterno.TaglioPannNodoBT.Visible = True
                End If

                ' In this branch eta is computed only for the oTamponaturaI case, using the same
                ' exposure and material table.
                If oTamponaturaI = True Then
                    If EsposCB.SelectedItem = "Interna" Then
                        If MatRinfCB.SelectedItem = "Carbonio" Then
                            NI_G_PAR_eta = 0.95
                        End If
                        If MatRinfCB.SelectedItem = "Vetro" Then
                            NI_G_PAR_eta = 0.75
                        End If
                        If MatRinfCB.SelectedItem = "Aramide" Then
                            NI_G_PAR_eta = 0.85
                        End If
                    ElseIf EsposCB.SelectedItem = "Esterna" Then
                        If MatRinfCB.SelectedItem = "Carbonio" Then
                            NI_G_PAR_eta = 0.85
                        End If
                        If MatRinfCB.SelectedItem = "Vetro" Then
                            NI_G_PAR_eta = 0.65
                        End If
                        If MatRinfCB.SelectedItem = "Aramide" Then
                            NI_G_PAR_eta = 0.75
                        End If
                    ElseIf EsposCB.SelectedItem = "Ambiente aggressivo" Then
                        If MatRinfCB.SelectedItem = "Carbonio" Then
                            NI_G_PAR_eta = 0.85
                        End If
                        If MatRinfCB.SelectedItem = "Vetro" Then
                            NI_G_PAR_eta = 0.7
                        End If
                        If MatRinfCB.SelectedItem = "Aramide" Then
                            NI_G_PAR_eta = 0.5
                        End If
                    End If

                End If

                Me.Hide()
                oTamponaturaI = False
                oTaglioPannelloNodoI = False


                FRM_NodoInterno.VerLBL.Visible = False
                FRM_NodoInterno.DetailsVerificheNodiBT.Visible = False
                FRM_NodoInterno.VerifBT.Enabled = True

            End If
        Catch ex As Exception
            ' Turns off TopMost so the message box is not hidden behind this form. After OK, focus
            ' goes to the first empty box among bf, ns and gamma, in that order. A box that is
            ' filled but cannot be parsed gets no focus.
            TopMost = False
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.ButtonsDividerVisible = False
            Dim msg As Integer = MessageBoxEx.Show("Compilare i campi vuoti.", "ATTENZIONE", MessageBoxButtons.OK)
            If msg = DialogResult.OK Then

                If bfTB.Text = "" Then
                    bfTB.Focus()
                ElseIf nsTB.Text = "" Then
                    nsTB.Focus()
                ElseIf gammaTB.Text = "" Then
                    gammaTB.Focus()
                End If
            End If

        End Try


    End Sub

    ''' <summary>
    ''' Runs only when the form is actually closed, not when saving hides it. It unchecks AzTampCB
    ''' on whichever owner form the mode flags point to.
    ''' </summary>
    Private Sub RinforzoNodo_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        Try
            If oRinforzoNodi = True Then
                RinforzoNodi.AzTampCB.Checked = False
            ElseIf oNodoInterno = True Then
                FRM_NodoInterno.AzTampCB.Checked = False
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
