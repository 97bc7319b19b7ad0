' Lets the user pick a reinforcement by type, material and product, each read from the list files
' under bin\system, and works out the anchorage lengths led and lb for the RinforzoTrave or the
' RinforzoPilastro case, chosen by the VariabiliGlobali flags. Selection changes cascade: the type
' fills the materials, the material fills the products through SelRinf, and the product loads Ef,
' ffk, tf and epsfk from propmeccrinf.velvodor before calling CalcoloLunghezzaOttimale. Width,
' layer and layout changes also recompute. Saving copies the choices into the TT or PT globals and
' onto the owner form, sets eta from exposure and material, and hides this form. Closing the form
' unchecks the owner's selection box.
Imports System.IO
Imports DevComponents.DotNetBar

Public Class RinforzoTaglio

    ''' <summary>
    ''' Computes the optimal anchorage length led and the chosen length lb, shows both and stores
    ''' them in globals. It runs after product, width and layer changes. Input errors are swallowed
    ''' and the boxes are left unchanged.
    ''' </summary>
    Public Function CalcoloLunghezzaOttimale()

        ' The two flag blocks run one after the other and each fills only its own TT or PT
        ' globals, but both write ledTB and lbTB, so with both flags set the second block's
        ' lengths are the ones shown.
        If VariabiliGlobali.oRinforzoTrave = True Then

            ' kb and GFD are reset to 0 before the Try, so a failure partway leaves these globals
            ' at 0 or at whatever partial value was reached, not at their previous result.
            TTkb_Global = 0
            Dim TTAfk As Double = 0
            TTGFD_Global = 0
            Dim TTLr As Double = 0
            Dim TTfbbd As Double = 0
            Dim TTned As Double = 0
            Dim TTled As Double = 0
            Dim TTlb As Double = 0
            Dim TTkj As Double = 1.25
            Dim TTK As Double = 1.5
            Dim TT_bf As Double

            Try

                ' Both known types read bf the same way. For any other type bf stays 0, which in
                ' the discontinuous layout gives a ratio of 0 and so kb 1.18. An empty or
                ' non-numeric width throws here, so nothing below runs.
                If TipRinfCB.SelectedItem = "Tessuto" Then
                    TT_bf = Convert.ToDouble(Replace(bfTB.Text, ".", ","))
                ElseIf TipRinfCB.SelectedItem = "Pultruso" Then
                    TT_bf = Convert.ToDouble(Replace(bfTB.Text, ".", ","))
                End If


                If Dispos2CB.SelectedItem = "Continuo" Then
                    TTkb_Global = 1
                Else
                    ' With r = bf / (Tbase_Global * 10), kb is sqrt((2 - r) / (1 + r)) only while
                    ' that value is at least 1, which holds for r up to 0.5; above 0.5 kb is 1 and
                    ' below 0.25 it is 1.18. Example: bf 60 and Tbase_Global 20 give r = 0.3 and
                    ' kb = sqrt(1.7 / 1.3) ≈ 1.14, while bf 100 gives r = 0.5 and kb = 1.
                    If TT_bf / (Tbase_Global * 10) >= 0.25 Then
                        ' If Tbase_Global is 0 and bf is positive, r is infinite, the square root
                        ' is NaN, this test fails and kb becomes 1.
                        If Math.Sqrt((2 - TT_bf / (Tbase_Global * 10)) / (1 + TT_bf / (Tbase_Global * 10))) >= 1 Then
                            TTkb_Global = Math.Sqrt((2 - TT_bf / (Tbase_Global * 10)) / (1 + TT_bf / (Tbase_Global * 10)))
                        Else
                            TTkb_Global = 1
                        End If
                    Else
                        TTkb_Global = 1.18
                    End If
                End If

                ' Afk depends only on the type. For any other type it stays 0, which makes GFD and
                ' fbbd 0 as well.
                If TipRinfCB.SelectedItem = "Pultruso" Then
                    TTAfk = 0.023
                ElseIf TipRinfCB.SelectedItem = "Tessuto" Then
                    TTAfk = 0.037
                End If

                TTLr = 0.25

                ' GFD = kb · Afk / FC · sqrt(fcm · fctm), taken from TFC_Global, Tfcm_Global and
                ' Tfctm_Global, none of which this form sets, so they must hold values before this
                ' runs.
                TTGFD_Global = TTkb_Global * TTAfk / TFC_Global * Math.Sqrt(Tfcm_Global * Tfctm_Global)

                ' With TTLr fixed at 0.25, fbbd is 8 · GFD; for example, GFD 0.3 gives fbbd 2.4.
                TTfbbd = 2 * TTGFD_Global / TTLr

                Dim TTns As Integer
                TTned = 0

                ' Writing "1" into an empty nsTB raises nsTB.TextChanged, which calls this method
                ' again before this call continues. The inner call finds "1" and finishes, and
                ' this call then repeats the same result. A fractional layer count is rounded by
                ' the assignment to the Integer TTns.
                If nsTB.Text <> "" Then
                    TTns = Convert.ToDouble(nsTB.Text)
                Else
                    TTns = 1
                    nsTB.Text = "1"
                End If
                ' led = max(sqrt(π² · Ef · tf · ns · GFD / 2) / (kj · fbbd), 200), so led is never
                ' below 200. Because tf is multiplied by the layer count, two layers count as one
                ' layer of double thickness.
                TTled = Math.Max((1 / (TTkj * TTfbbd)) * Math.Sqrt(Math.PI ^ 2 * TTEf_Global * (TTtf_Global * TTns) * TTGFD_Global / 2), 200)

                Dim p As Integer = 50

                ' The second test holds for every i, so lb ends as 50 plus the last multiple of 50
                ' below led, which is led rounded up to a multiple of 50. For example, led 213
                ' gives lb 250, and led 200 gives 200 because the last i below it is 150. For led
                ' above 10000, lb stays at 10050.
                For i = 0 To 10000 Step p
                    If TTled > i And i < p + i Then TTlb = p + i
                Next

                ' N0 shows both lengths with no decimals and with group separators. The globals
                ' are then read back from this text, so they hold the rounded displayed values,
                ' not the raw led.
                ledTB.Text = TTled.ToString("N0")
                lbTB.Text = TTlb.ToString("N0")

                TTled_Global = Convert.ToDouble(ledTB.Text)
                TTlb_Global = Convert.ToDouble(lbTB.Text)

                ' Prints the intermediate values of the calculation to the console output.
                Console.WriteLine("fctm: " & Tfctm_Global)
                Console.WriteLine("kb: " & TTkb_Global)
                Console.WriteLine(TTkj)
                Console.WriteLine(TTfbbd)
                Console.WriteLine(TTEf_Global)
                Console.WriteLine(TTtf_Global)
                Console.WriteLine(TTns)
                Console.WriteLine(TTGFD_Global)

            Catch ex As Exception

            End Try

        End If

        ' Repeats the calculation above with the PT globals, taking Pbase_Global, PFC_Global,
        ' Pfcm_Global and Pfctm_Global in place of the T ones; the local Tkj plays the role of
        ' TTkj.
        If VariabiliGlobali.oRinforzoPilastro = True Then

            PTkb_Global = 0
            Dim PTAfk As Double = 0
            PTGFD_Global = 0
            Dim PTLr As Double = 0
            Dim PTfbbd As Double = 0
            Dim PTned As Double = 0
            Dim PTled As Double = 0
            Dim PTlb As Double = 0
            Dim Tkj As Double = 1.25
            Dim Tk As Double = 1.5
            Dim P_bf As Double

            Try

                If TipRinfCB.SelectedItem = "Tessuto" Then
                    P_bf = Convert.ToDouble(Replace(bfTB.Text, ".", ","))
                ElseIf TipRinfCB.SelectedItem = "Pultruso" Then
                    P_bf = Convert.ToDouble(Replace(bfTB.Text, ".", ","))
                End If

                If Dispos2CB.SelectedItem = "Continuo" Then
                    PTkb_Global = 1
                Else
                    ' Same kb rule as the first block, with the ratio taken against Pbase_Global *
                    ' 10: 1.18 below 0.25, the square root between 0.25 and 0.5, and 1 above.
                    If P_bf / (Pbase_Global * 10) >= 0.25 Then
                        If Math.Sqrt((2 - P_bf / (Pbase_Global * 10)) / (1 + P_bf / (Pbase_Global * 10))) >= 1 Then
                            PTkb_Global = Math.Sqrt((2 - P_bf / (Pbase_Global * 10)) / (1 + P_bf / (Pbase_Global * 10)))
                        Else
                            PTkb_Global = 1
                        End If
                    Else
                        PTkb_Global = 1.18
                    End If
                End If

                If TipRinfCB.SelectedItem = "Pultruso" Then
                    PTAfk = 0.023
                ElseIf TipRinfCB.SelectedItem = "Tessuto" Then
                    PTAfk = 0.037
                End If

                PTLr = 0.25

                PTGFD_Global = PTkb_Global * PTAfk / PFC_Global * Math.Sqrt(Pfcm_Global * Pfctm_Global)

                PTfbbd = 2 * PTGFD_Global / PTLr

                Dim PTns As Integer
                PTned = 0

                ' As in the first block, filling an empty box re-enters this method through
                ' nsTB.TextChanged.
                If nsTB.Text <> "" Then
                    PTns = Convert.ToDouble(nsTB.Text)
                Else
                    PTns = 1
                    nsTB.Text = "1"
                End If
                PTled = Math.Max((1 / (Tkj * PTfbbd)) * Math.Sqrt(Math.PI ^ 2 * PTEf_Global * (PTtf_Global * PTns) * PTGFD_Global / 2), 200)

                Dim p As Integer = 50

                ' Rounds led up to the next multiple of 50, as in the first block.
                For i = 0 To 10000 Step p
                    If PTled > i And i < p + i Then PTlb = p + i
                Next

                ledTB.Text = PTled.ToString("N0")
                lbTB.Text = PTlb.ToString("N0")

                ' PTled_Global and PTlb_Global get the rounded, displayed values; SaveVBT_Click
                ' reads these boxes again for the same globals.
                PTled_Global = Convert.ToDouble(ledTB.Text)
                PTlb_Global = Convert.ToDouble(lbTB.Text)

                Console.WriteLine("fctm: " & Pfctm_Global)
                Console.WriteLine("kb: " & PTkb_Global)
                Console.WriteLine(Tkj)
                Console.WriteLine(PTfbbd)
                Console.WriteLine(PTEf_Global)
                Console.WriteLine(PTtf_Global)
                Console.WriteLine(PTns)
                Console.WriteLine(PTGFD_Global)

            Catch ex As Exception

            End Try

        End If

    End Function

    ''' <summary>
    ''' Refills ProdCB from the product list of the chosen type and material and selects a default
    ''' entry. That selection raises ProdCB.SelectedIndexChanged, which loads the mechanical
    ''' properties and recomputes the lengths.
    ''' </summary>
    Private Function SelRinf()

        Try
            'Apro lo stream reader
            Dim path As String = My.Application.Info.DirectoryPath & "\bin\system\tessuti_" & MatRinfCB.SelectedItem & "N.velvodor"
            ' The tessuti path uses MatRinfCB.SelectedItem plus an N suffix, while the pultrusi
            ' path uses MatRinfCB.Text with no suffix. Both files are looked up under bin\system
            ' in the application directory.
            Dim pathPult As String = My.Application.Info.DirectoryPath & "\bin\system\pultrusi_" & MatRinfCB.Text & ".velvodor"

            If TipRinfCB.SelectedItem = "Tessuto" Then
                ' If the file cannot be opened, the exception is swallowed before ProdCB is
                ' cleared, so the old product list stays in place.
                Dim file As New StreamReader(path)

                'Pulisco la combo
                ProdCB.Items.Clear()

                'Leggo finchè è diverso da null
                Do While file.EndOfStream <> True

                    Dim text As String = file.ReadLine

                    ProdCB.Items.Add(text)

                Loop

                'Chiudo il file
                file.Close()

                ' Carbonio defaults to the second product, and Aramide or Vetro to the first. A
                ' list with too few entries throws and is swallowed, which leaves ProdCB filled
                ' but with nothing selected. Any other material gets no selection and so no
                ' recompute.
                If MatRinfCB.SelectedItem = "Carbonio" Then
                    ProdCB.SelectedItem = ProdCB.Items(1)
                ElseIf MatRinfCB.SelectedItem = "Aramide" OrElse MatRinfCB.SelectedItem = "Vetro" Then
                    ProdCB.SelectedItem = ProdCB.Items(0)
                End If

            End If

            ' For Pultruso the first entry is the default, whatever the material; an empty file
            ' throws on Items(0) and the exception is swallowed.
            If TipRinfCB.SelectedItem = "Pultruso" Then
                Dim file As New StreamReader(pathPult)

                'Pulisco la combo
                ProdCB.Items.Clear()

                'Leggo finchè è diverso da null
                Do While file.EndOfStream <> True

                    Dim text As String = file.ReadLine

                    ProdCB.Items.Add(text)

                Loop

                'Chiudo il file
                file.Close()

                ProdCB.SelectedItem = ProdCB.Items(0)

            End If

        Catch ex As Exception

        End Try

    End Function

    ''' <summary>
    ''' Fills the combos in a fixed order, and each default selection fires its handler, so most of
    ''' the form's state is set by those handlers rather than by this method.
    ''' </summary>
    Private Sub RinforzoTaglio_Load(sender As Object, e As EventArgs) Handles Me.Load

        Try

            'Apro lo stream reader
            Dim path As String = My.Application.Info.DirectoryPath & "\bin\system\tiprinfT.velvodor"
            ' A missing list file throws here, and the swallowed exception skips every later step
            ' of the load.
            Dim file As New StreamReader(path)

            'Pulisco la combo
            TipRinfCB.Items.Clear()

            'Leggo finchè è diverso da null
            Do While file.EndOfStream <> True

                Dim text As String = file.ReadLine

                TipRinfCB.Items.Add(text)

            Loop
            'Chiudo il file
            file.Close()

            ' Selecting the first type fires TipRinfCB_SelectedIndexChanged, which fills MatRinfCB
            ' from the matrinf_ file without the N suffix and runs SelRinf. The lines below then
            ' replace that list with the N file and select its first item, which runs SelRinf
            ' again. An exception in that handler also ends this Try.
            TipRinfCB.SelectedItem = TipRinfCB.Items(0)


            'Apro lo stream reader
            Dim pathM As String = My.Application.Info.DirectoryPath & "\bin\system\matrinf_" & TipRinfCB.Text & "N.velvodor"
            Dim fileM As New StreamReader(pathM)

            'Pulisco la combo
            MatRinfCB.Items.Clear()

            'Leggo finchè è diverso da null
            Do While fileM.EndOfStream <> True

                Dim text As String = fileM.ReadLine

                MatRinfCB.Items.Add(text)

            Loop
            'Chiudo il file
            fileM.Close()

            MatRinfCB.SelectedItem = MatRinfCB.Items(0)


            'Compilo la combo dell'esposizione
            EsposCB.Items.Add("Interna")
            EsposCB.Items.Add("Esterna")
            EsposCB.Items.Add("Ambiente aggressivo")

            ' EsposCB and ProtettiviCB have no handlers here. They are read only at save time,
            ' where they pick eta and the EspNO global.
            EsposCB.SelectedItem = EsposCB.Items(0)

            'Compilo la combo dei protettivi
            ProtettiviCB.Items.Add("SI")
            ProtettiviCB.Items.Add("NO")

            ProtettiviCB.SelectedItem = ProtettiviCB.Items(1)

            'Compilo la combo della disposizione
            If VariabiliGlobali.oRinforzoTrave = True Or VariabiliGlobali.oRinforzoNodi = True Or VariabiliGlobali.oNodoInterno = True Then
                DisposCB.Items.Add("Ad U")
                DisposCB.Items.Add("In avvolgimento")

                ' Selecting Ad U fires DisposCB_SelectedIndexChanged, which enables hwTBB.
                DisposCB.SelectedItem = DisposCB.Items(0)
            Else
                'Compilo la combo della disposizione
                DisposCB.Items.Add("In avvolgimento")

                ' Selecting In avvolgimento fires the same handler, which disables hwTBB and
                ' clears it.
                DisposCB.SelectedItem = DisposCB.Items(0)
                hwTBB.Enabled = False
            End If


            Dispos2CB.Items.Add("Continuo")
            Dispos2CB.Items.Add("Discontinuo")

            ' The Continuo default fires Dispos2CB_SelectedIndexChanged, which locks the pitch to
            ' the width and recomputes.
            Dispos2CB.SelectedItem = Dispos2CB.Items(0)

            ' The balloon tips on the two info labels point to the click handlers that open
            ' InfoBetaw and InfoHw.
            Me.BalloonTaglio.ShowAlways = True
            Me.BalloonTaglio.ShowCloseButton = False

            'Imposto il Ballon tooltip per l'info di Beta
            Me.BalloonTaglio.SetBalloonText(Me.InfoBeta, "Clicca per maggiori dettagli.")

            'Imposto il Ballon tooltip per l'info dell'altezza
            Me.BalloonTaglio.SetBalloonText(Me.InfoHwLBL, "Clicca per maggiori dettagli.")

            ' Reloads the product list for the type and material that are finally selected.
            SelRinf()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub ProdCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ProdCB.SelectedIndexChanged

        Try

            ' Each line of propmeccrinf.velvodor is split on | into product name, Ef, ffk, tf and
            ' epsfk. Every line whose name equals the selected product overwrites the boxes, so if
            ' a product appears more than once, the last match wins.
            Dim pathProp As String = My.Application.Info.DirectoryPath & "\bin\system\propmeccrinf.velvodor"

            'Apro lo stream reader
            Dim fileProp As New StreamReader(pathProp)

            Dim ListAppoggio As String = ""

            Do While fileProp.EndOfStream <> True

                ListAppoggio = fileProp.ReadLine

                Dim TempListAppoggio() = ListAppoggio.Split("|")

                ' A matching line with fewer than five fields throws and is swallowed, which skips
                ' the recompute. Lines that do not match are only read at field 0.
                If ProdCB.SelectedItem = TempListAppoggio(0) Then

                    EfTB.Text = TempListAppoggio(1)
                    ffkTB.Text = TempListAppoggio(2)
                    tfTB.Text = TempListAppoggio(3)
                    epsfkTB.Text = TempListAppoggio(4)

                    ' The values go to the TT or PT globals depending on the active flag. A value
                    ' the conversion rejects throws, and the remaining fields and the recompute
                    ' are then skipped.
                    If VariabiliGlobali.oRinforzoTrave = True Then

                        TTEf_Global = Convert.ToDouble(EfTB.Text)
                        TTffk_Global = Convert.ToDouble(ffkTB.Text)
                        TTtf_Global = Convert.ToDouble(tfTB.Text)
                        TTepsfk_Global = Convert.ToDouble(epsfkTB.Text)

                    End If

                    If VariabiliGlobali.oRinforzoPilastro = True Then

                        PTEf_Global = Convert.ToDouble(EfTB.Text)
                        PTffk_Global = Convert.ToDouble(ffkTB.Text)
                        PTtf_Global = Convert.ToDouble(tfTB.Text)
                        PTepsfk_Global = Convert.ToDouble(epsfkTB.Text)

                    End If

                End If

            Loop

            fileProp.Close()

            ' Runs once after the whole file has been read, even when no line matched; in that
            ' case the globals keep the Ef and tf they already held.
            CalcoloLunghezzaOttimale()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Unlike the other loaders this handler has no Try, so a missing matrinf_ file throws to
    ''' whoever raised the selection change.
    ''' </summary>
    Private Sub TipRinfCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TipRinfCB.SelectedIndexChanged

        'Apro lo stream reader
        Dim path As String = My.Application.Info.DirectoryPath & "\bin\system\matrinf_" & TipRinfCB.Text & ".velvodor"
        Dim file As New StreamReader(path)

        'Pulisco la combo
        MatRinfCB.Items.Clear()

        'Leggo finchè è diverso da null
        Do While file.EndOfStream <> True

            Dim text As String = file.ReadLine

            MatRinfCB.Items.Add(text)

        Loop
        'Chiudo il file
        file.Close()

        ' Selecting the first material fires MatRinfCB_SelectedIndexChanged and so SelRinf. An
        ' empty file throws on Items(0).
        MatRinfCB.SelectedItem = MatRinfCB.Items(0)

    End Sub

    Private Sub MatRinfCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MatRinfCB.SelectedIndexChanged

        ' Any material change rebuilds the product list, and through the product selection it also
        ' recomputes led and lb.
        SelRinf()

    End Sub

    ''' <summary>
    ''' Commits the choices to the owner form and the globals. A failed conversion anywhere jumps to
    ''' the catch and shows the empty-fields message. Steps already done by then, such as the owner
    ''' labels and eta, stay applied, and the form stays open.
    ''' </summary>
    Private Sub SaveVBT_Click(sender As Object, e As EventArgs) Handles SaveVBT.Click

        Try

            If VariabiliGlobali.oRinforzoTrave = True Then

                If DisposCB.SelectedItem = "Ad U" Then

                    ' hw is compared with the owner's AltezzaTB value times 10. An empty or
                    ' non-numeric hw throws here and ends in the empty-fields message.
                    If Convert.ToDouble(hwTBB.Text) <= Convert.ToDouble(RinforzoTrave.AltezzaTB.Text) * 10 Then

                        ' The labels on RinforzoTrave are copied only when width and layers are
                        ' filled. LedVTB receives lb, the rounded length, not led.
                        If bfTB.Text <> "" And nsTB.Text <> "" Then
                            RinforzoTrave.bfVTB.Text = bfTB.Text
                            RinforzoTrave.tfVTB.Text = tfTB.Text
                            RinforzoTrave.nsVTB.Text = nsTB.Text
                            RinforzoTrave.LedVTB.Text = lbTB.Text
                            RinforzoTrave.TipologiaVLBL.Text = TipRinfCB.SelectedItem
                            RinforzoTrave.MaterialeVLBL.Text = MatRinfCB.SelectedItem
                            RinforzoTrave.ProdVLBL.Text = ProdCB.SelectedItem

                        End If

                        RinforzoTrave.ModRinfTaglio.Visible = True
                        RinforzoTrave.SelRinfTaglio.Location = New Point(20, 55)

                        ' Exposure and material select eta. Interna gives 0.95, 0.75 and 0.85;
                        ' Esterna gives 0.85, 0.65 and 0.75; Ambiente aggressivo gives 0.85, 0.7
                        ' and 0.5, each for Carbonio, Vetro and Aramide in that order. Any other
                        ' material leaves TTeta_Global as it was.
                        If EsposCB.SelectedItem = "Interna" Then

                            If MatRinfCB.SelectedItem = "Carbonio" Then
                                TTeta_Global = 0.95
                            ElseIf MatRinfCB.SelectedItem = "Vetro" Then
                                TTeta_Global = 0.75
                            ElseIf MatRinfCB.SelectedItem = "Aramide" Then
                                TTeta_Global = 0.85
                            End If

                        ElseIf EsposCB.SelectedItem = "Esterna" Then

                            If MatRinfCB.SelectedItem = "Carbonio" Then
                                TTeta_Global = 0.85
                            ElseIf MatRinfCB.SelectedItem = "Vetro" Then
                                TTeta_Global = 0.65
                            ElseIf MatRinfCB.SelectedItem = "Aramide" Then
                                TTeta_Global = 0.75
                            End If

                        ElseIf EsposCB.SelectedItem = "Ambiente aggressivo" Then

                            If MatRinfCB.SelectedItem = "Carbonio" Then
                                TTeta_Global = 0.85
                            ElseIf MatRinfCB.SelectedItem = "Vetro" Then
                                TTeta_Global = 0.7
                            ElseIf MatRinfCB.SelectedItem = "Aramide" Then
                                TTeta_Global = 0.5
                            End If

                        End If

                        ' Each box gets its dots replaced by commas and is written back before
                        ' conversion, so the box shows the converted form even if a later step
                        ' fails.
                        betaTB.Text = Replace(betaTB.Text, ".", ",")
                        TTbeta_Global = Convert.ToDouble(betaTB.Text)

                        hwTBB.Text = Replace(hwTBB.Text, ".", ",")
                        If DisposCB.SelectedItem = "Ad U" Then
                            TThw_Global = Convert.ToDouble(hwTBB.Text)
                        End If
                        ' ns, bf and the pitch must all convert. In the Discontinuo layout an
                        ' empty pitch box lands in the catch.
                        TTns_Global = Convert.ToDouble(nsTB.Text)

                        bfTB.Text = Replace(bfTB.Text, ".", ",")
                        TTbf_Global = Convert.ToDouble(bfTB.Text)

                        PassoTB.Text = Replace(PassoTB.Text, ".", ",")
                        TTpf_Global = Convert.ToDouble(PassoTB.Text)

                        RinforzoTrave.TaglioBT.Enabled = True
                        RinforzoTrave.DetailsTaglioBT.Visible = False
                        RinforzoTrave.TaglioLBL.Visible = False

                        ' The owner's report button is disabled while FlessioneLBL is hidden, and
                        ' left as it is otherwise.
                        If RinforzoTrave.FlessioneLBL.Visible = False Then
                            RinforzoTrave.RelazioneBT.Enabled = False
                        End If

                        If DisposCB.Text = "Ad U" Then
                            TTadU_Global = True
                        Else
                            TTadU_Global = False
                        End If

                        If ProtettiviCB.Text = "NO" Then
                            TTEspNO_Global = True
                        Else
                            TTEspNO_Global = False
                        End If


                        ' Hiding does not raise Closed, so SelRinfTaglio on the owner stays
                        ' checked after a successful save.
                        Me.Hide()

                    Else
                        ' TopMost is dropped before the message so this form does not stay above
                        ' the message box. The form stays open so hw can be corrected.
                        Me.TopMost = False

                        MessageBoxEx.ButtonsDividerVisible = False
                        MessageBoxEx.EnableGlass = False
                        MessageBoxEx.Show("L'altezza interessata dal rinforzo non può essere maggiore dell'altezza della trave.", "ATTENZIONE")

                    End If

                Else

                    ' Same steps as the Ad U branch, without the height check.
                    If bfTB.Text <> "" And nsTB.Text <> "" Then
                        RinforzoTrave.bfVTB.Text = bfTB.Text
                        RinforzoTrave.tfVTB.Text = tfTB.Text
                        RinforzoTrave.nsVTB.Text = nsTB.Text
                        RinforzoTrave.LedVTB.Text = lbTB.Text
                        RinforzoTrave.TipologiaVLBL.Text = TipRinfCB.SelectedItem
                        RinforzoTrave.MaterialeVLBL.Text = MatRinfCB.SelectedItem
                        RinforzoTrave.ProdVLBL.Text = ProdCB.SelectedItem

                    End If

                    RinforzoTrave.ModRinfTaglio.Visible = True
                    RinforzoTrave.SelRinfTaglio.Location = New Point(20, 55)


                    If EsposCB.SelectedItem = "Interna" Then

                        If MatRinfCB.SelectedItem = "Carbonio" Then
                            TTeta_Global = 0.95
                        ElseIf MatRinfCB.SelectedItem = "Vetro" Then
                            TTeta_Global = 0.75
                        ElseIf MatRinfCB.SelectedItem = "Aramide" Then
                            TTeta_Global = 0.85
                        End If

                    ElseIf EsposCB.SelectedItem = "Esterna" Then

                        If MatRinfCB.SelectedItem = "Carbonio" Then
                            TTeta_Global = 0.85
                        ElseIf MatRinfCB.SelectedItem = "Vetro" Then
                            TTeta_Global = 0.65
                        ElseIf MatRinfCB.SelectedItem = "Aramide" Then
                            TTeta_Global = 0.75
                        End If

                    ElseIf EsposCB.SelectedItem = "Ambiente aggressivo" Then

                        If MatRinfCB.SelectedItem = "Carbonio" Then
                            TTeta_Global = 0.85
                        ElseIf MatRinfCB.SelectedItem = "Vetro" Then
                            TTeta_Global = 0.7
                        ElseIf MatRinfCB.SelectedItem = "Aramide" Then
                            TTeta_Global = 0.5
                        End If

                    End If

                    betaTB.Text = Replace(betaTB.Text, ".", ",")
                    TTbeta_Global = Convert.ToDouble(betaTB.Text)

                    ' hwTBB still has its dots replaced, but this branch is not Ad U, so
                    ' TThw_Global is not assigned and keeps any earlier value.
                    hwTBB.Text = Replace(hwTBB.Text, ".", ",")
                    If DisposCB.SelectedItem = "Ad U" Then
                        TThw_Global = Convert.ToDouble(hwTBB.Text)
                    End If
                    TTns_Global = Convert.ToDouble(nsTB.Text)

                    bfTB.Text = Replace(bfTB.Text, ".", ",")
                    TTbf_Global = Convert.ToDouble(bfTB.Text)

                    PassoTB.Text = Replace(PassoTB.Text, ".", ",")
                    TTpf_Global = Convert.ToDouble(PassoTB.Text)

                    RinforzoTrave.TaglioBT.Enabled = True
                    RinforzoTrave.DetailsTaglioBT.Visible = False
                    RinforzoTrave.TaglioLBL.Visible = False

                    If RinforzoTrave.FlessioneLBL.Visible = False Then
                        RinforzoTrave.RelazioneBT.Enabled = False
                    End If

                    If DisposCB.Text = "Ad U" Then
                        TTadU_Global = True
                    Else
                        TTadU_Global = False
                    End If

                    If ProtettiviCB.Text = "NO" Then
                        TTEspNO_Global = True
                    Else
                        TTEspNO_Global = False
                    End If

                    Me.Hide()

                End If

            End If

            ' Follows the RinforzoTrave save with the PT globals. The differences are that hw is
            ' checked against HConfTB times 10, led and lb are copied from their boxes, and
            ' nothing is copied into labels on the owner form.
            If VariabiliGlobali.oRinforzoPilastro = True Then

                If DisposCB.SelectedItem = "Ad U" Then

                    If Convert.ToDouble(hwTBB.Text) <= Convert.ToDouble(RinforzoPilastro.HConfTB.Text) * 10 Then

                        RinforzoPilastro.TaglioLBL.Visible = False
                        RinforzoPilastro.DetailsTaglioBT.Visible = False
                        RinforzoPilastro.TaglioBT.Enabled = True

                        RinforzoPilastro.SelRinfTaglio.Location = New Point(22, 40)
                        ' Relabels the owner's ModRinfTaglio button as Modifica and moves
                        ' SelRinfTaglio so both controls fit side by side.
                        RinforzoPilastro.ModRinfTaglio.Text = "Modifica"
                        RinforzoPilastro.ModRinfTaglio.Visible = True

                        If EsposCB.SelectedItem = "Interna" Then

                            If MatRinfCB.SelectedItem = "Carbonio" Then
                                PTeta_Global = 0.95
                            ElseIf MatRinfCB.SelectedItem = "Vetro" Then
                                PTeta_Global = 0.75
                            ElseIf MatRinfCB.SelectedItem = "Aramide" Then
                                PTeta_Global = 0.85
                            End If

                        ElseIf EsposCB.SelectedItem = "Esterna" Then

                            If MatRinfCB.SelectedItem = "Carbonio" Then
                                PTeta_Global = 0.85
                            ElseIf MatRinfCB.SelectedItem = "Vetro" Then
                                PTeta_Global = 0.65
                            ElseIf MatRinfCB.SelectedItem = "Aramide" Then
                                PTeta_Global = 0.75
                            End If

                        ElseIf EsposCB.SelectedItem = "Ambiente aggressivo" Then

                            If MatRinfCB.SelectedItem = "Carbonio" Then
                                PTeta_Global = 0.85
                            ElseIf MatRinfCB.SelectedItem = "Vetro" Then
                                PTeta_Global = 0.7
                            ElseIf MatRinfCB.SelectedItem = "Aramide" Then
                                PTeta_Global = 0.5
                            End If

                        End If

                        betaTB.Text = Replace(betaTB.Text, ".", ",")
                        PTbeta_Global = Convert.ToDouble(betaTB.Text)

                        hwTBB.Text = Replace(hwTBB.Text, ".", ",")
                        PThw_Global = Convert.ToDouble(hwTBB.Text)
                        PTns_Global = Convert.ToDouble(nsTB.Text)

                        bfTB.Text = Replace(bfTB.Text, ".", ",")
                        PTbf_Global = Convert.ToDouble(bfTB.Text)

                        PassoTB.Text = Replace(PassoTB.Text, ".", ",")
                        PTpf_Global = Convert.ToDouble(PassoTB.Text)

                        ' led and lb are read back from the boxes, so the globals follow the boxes
                        ' as they are at save time.
                        PTled_Global = Convert.ToDouble(ledTB.Text)
                        PTlb_Global = Convert.ToDouble(lbTB.Text)

                        RinforzoPilastro.TaglioBT.Enabled = True
                        RinforzoPilastro.DetailsTaglioBT.Visible = False
                        RinforzoPilastro.TaglioLBL.Visible = False

                        If DisposCB.Text = "Ad U" Then
                            PTadU_Global = True
                        Else
                            PTadU_Global = False
                        End If

                        If ProtettiviCB.Text = "NO" Then
                            PTEspNO_Global = True
                        Else
                            PTEspNO_Global = False
                        End If

                        Me.Hide()

                    Else
                        Me.TopMost = False

                        MessageBoxEx.ButtonsDividerVisible = False
                        MessageBoxEx.EnableGlass = False
                        MessageBoxEx.Show("L'altezza interessata dal rinforzo non può essere maggiore dell'altezza del pilastro.", "ATTENZIONE")

                    End If

                Else

                    ' In this branch hw is neither converted nor stored, so PThw_Global keeps any
                    ' earlier value.
                    RinforzoPilastro.TaglioLBL.Visible = False
                    RinforzoPilastro.DetailsTaglioBT.Visible = False
                    RinforzoPilastro.TaglioBT.Enabled = True

                    RinforzoPilastro.SelRinfTaglio.Location = New Point(22, 40)
                    RinforzoPilastro.ModRinfTaglio.Text = "Modifica"
                    RinforzoPilastro.ModRinfTaglio.Visible = True

                    If EsposCB.SelectedItem = "Interna" Then

                        If MatRinfCB.SelectedItem = "Carbonio" Then
                            PTeta_Global = 0.95
                        ElseIf MatRinfCB.SelectedItem = "Vetro" Then
                            PTeta_Global = 0.75
                        ElseIf MatRinfCB.SelectedItem = "Aramide" Then
                            PTeta_Global = 0.85
                        End If

                    ElseIf EsposCB.SelectedItem = "Esterna" Then

                        If MatRinfCB.SelectedItem = "Carbonio" Then
                            PTeta_Global = 0.85
                        ElseIf MatRinfCB.SelectedItem = "Vetro" Then
                            PTeta_Global = 0.65
                        ElseIf MatRinfCB.SelectedItem = "Aramide" Then
                            PTeta_Global = 0.75
                        End If

                    ElseIf EsposCB.SelectedItem = "Ambiente aggressivo" Then

                        If MatRinfCB.SelectedItem = "Carbonio" Then
                            PTeta_Global = 0.85
                        ElseIf MatRinfCB.SelectedItem = "Vetro" Then
                            PTeta_Global = 0.7
                        ElseIf MatRinfCB.SelectedItem = "Aramide" Then
                            PTeta_Global = 0.5
                        End If

                    End If

                    betaTB.Text = Replace(betaTB.Text, ".", ",")
                    PTbeta_Global = Convert.ToDouble(betaTB.Text)

                    PTns_Global = Convert.ToDouble(nsTB.Text)

                    bfTB.Text = Replace(bfTB.Text, ".", ",")
                    PTbf_Global = Convert.ToDouble(bfTB.Text)

                    PassoTB.Text = Replace(PassoTB.Text, ".", ",")
                    PTpf_Global = Convert.ToDouble(PassoTB.Text)

                    PTled_Global = Convert.ToDouble(ledTB.Text)
                    PTlb_Global = Convert.ToDouble(lbTB.Text)

                    RinforzoPilastro.TaglioBT.Enabled = True
                    RinforzoPilastro.DetailsTaglioBT.Visible = False
                    RinforzoPilastro.TaglioLBL.Visible = False

                    If DisposCB.Text = "Ad U" Then
                        PTadU_Global = True
                    Else
                        PTadU_Global = False
                    End If

                    If ProtettiviCB.Text = "NO" Then
                        PTEspNO_Global = True
                    Else
                        PTEspNO_Global = False
                    End If

                    Me.Hide()

                End If

            End If

        Catch ex As Exception

            ' Any exception in the save ends here, not only one caused by an empty field, and
            ' TopMost is dropped first, as with the height messages.
            Me.TopMost = False
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.ButtonsDividerVisible = False
            MessageBoxEx.Show("Compilare i campi vuoti.", "ATTENZIONE")

        End Try

    End Sub

    Private Sub Dispos2CB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Dispos2CB.SelectedIndexChanged

        Try

            ' Continuo locks the pitch to the width. Discontinuo clears the pitch, so one must be
            ' typed before saving succeeds.
            If Dispos2CB.SelectedItem = "Continuo" Then
                PassoTB.Enabled = False
                PassoTB.Text = bfTB.Text
            ElseIf Dispos2CB.SelectedItem = "Discontinuo" Then
                PassoTB.Enabled = True
                PassoTB.Text = ""
            End If
            ' kb is 1 for a continuous sheet and follows bf otherwise, so led changes too.
            CalcoloLunghezzaOttimale()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Keeps the pitch equal to the width in the continuous layout. It also recomputes led, because
    ''' kb depends on bf in the discontinuous layout and led on the number of layers. A layer box
    ''' being retyped is left empty, not refilled with 1.
    ''' </summary>
    Private Sub bfTB_TextChanged(sender As Object, e As EventArgs) Handles bfTB.TextChanged, nsTB.TextChanged

        Try

            If Dispos2CB.SelectedItem = "Continuo" Then
                PassoTB.Enabled = False
                PassoTB.Text = bfTB.Text
            End If

            ' sender Is bfTB tells the two event sources apart. An empty bf still calls the
            ' method, where its conversion fails and nothing changes.
            If sender Is bfTB Or nsTB.Text <> "" Then CalcoloLunghezzaOttimale()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub RinforzoTaglio_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed

        ' Closing the form unchecks SelRinfTaglio on the owner form of whichever flag is set.
        If VariabiliGlobali.oRinforzoPilastro = True Then
            RinforzoPilastro.SelRinfTaglio.Checked = False
        End If
        If VariabiliGlobali.oRinforzoTrave = True Then
            RinforzoTrave.SelRinfTaglio.Checked = False
        End If

    End Sub

    Private Sub hwTBB_Validated(sender As Object, e As EventArgs) Handles hwTBB.Validated

        Try

            ' An hw larger than the owner's height times 10 is rejected, cleared and refocused. An
            ' empty or non-numeric hw throws in the conversion and is swallowed, so it passes here
            ' and is caught again at save in the Ad U layout.
            If VariabiliGlobali.oRinforzoPilastro = True Then

                If Convert.ToDouble(hwTBB.Text) > Convert.ToDouble(RinforzoPilastro.HConfTB.Text) * 10 Then
                    Me.TopMost = False

                    MessageBoxEx.ButtonsDividerVisible = False
                    MessageBoxEx.EnableGlass = False
                    MessageBoxEx.Show("L'altezza interessata dal rinforzo non può essere maggiore dell'altezza del pilastro.", "ATTENZIONE")
                    hwTBB.Text = ""
                    hwTBB.Focus()
                End If

            End If

            If VariabiliGlobali.oRinforzoTrave = True Then

                If Convert.ToDouble(hwTBB.Text) > Convert.ToDouble(RinforzoTrave.AltezzaTB.Text) * 10 Then
                    Me.TopMost = False

                    MessageBoxEx.ButtonsDividerVisible = False
                    MessageBoxEx.EnableGlass = False
                    MessageBoxEx.Show("L'altezza interessata dal rinforzo non può essere maggiore dell'altezza della trave.", "ATTENZIONE")
                    hwTBB.Text = ""
                    hwTBB.Focus()
                End If

            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub InfoHw_Click(sender As Object, e As EventArgs) Handles InfoHwLBL.Click

        ' Opens InfoHw with Show, so it does not block this form.
        InfoHw.Show()

    End Sub

    Private Sub InfoBeta_Click(sender As Object, e As EventArgs) Handles InfoBeta.Click

        ' Opens InfoBetaw with Show, so it does not block this form.
        InfoBetaw.Show()

    End Sub

    Private Sub DisposCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DisposCB.SelectedIndexChanged

        ' Only Ad U uses the height. Switching to any other layout disables hwTBB and clears it,
        ' so an earlier hw is not kept in the box.
        If DisposCB.SelectedItem = "Ad U" Then
            hwTBB.Enabled = True
        Else
            hwTBB.Enabled = False
            hwTBB.Text = ""
        End If
    End Sub
End Class
