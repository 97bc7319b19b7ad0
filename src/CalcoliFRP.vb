''' <summary>
''' Computations that the FRP pickers and the element checks share.
''' </summary>
Module CalcoliFRP

    ''' <summary>
    ''' Environmental conversion factor ηa by exposure and fibre (CNR-DT 200 R1/2013 §3.5.1), the
    ''' table RinforzoTaglio and the joint pickers use. An exposure or material not listed gives 0.
    ''' </summary>
    Public Function FattoreAmbientale(esposizione As String, materiale As String) As Double
        Dim fibre = {"Carbonio", "Vetro", "Aramide"}
        Dim i = Array.IndexOf(fibre, materiale)
        If i < 0 Then Return 0
        Select Case esposizione
            Case "Interna" : Return {0.95, 0.75, 0.85}(i)
            Case "Esterna" : Return {0.85, 0.65, 0.75}(i)
            Case "Ambiente aggressivo" : Return {0.85, 0.7, 0.5}(i)
        End Select
        Return 0
    End Function

    ''' <summary>
    ''' Shear resistance in kN of an RC section strengthened with FRP side sheets or wraps:
    ''' VRd = min(VRd,s + VRd,f, VRd,max) (CNR-DT 200 R1/2013 §4.3.3). Section b, h, d and the FRP
    ''' sizes in mm, stresses in MPa, stirrups Asw in mm² every s mm at alpha degrees, axial load
    ''' N in kN (compression positive), fibres at beta degrees, a U wrap (adU) over the height hw
    ''' or a full wrap round corners of radius rc (mm).
    ''' </summary>
    Public Function TaglioResistente(b As Double, h As Double, d As Double, fcd As Double, fyd As Double,
                                     Asw As Double, s As Double, alpha As Double, N As Double,
                                     bf As Double, pf As Double, ns As Double, tf As Double, Ef As Double, ffk As Double,
                                     eta As Double, GFD As Double, led As Double, beta As Double, hw As Double,
                                     adU As Boolean, rc As Double) As Double
        ' Truss angle θ = 45°, so cotθ = 1.
        Dim cotTheta As Double = 1
        Dim a As Double = alpha * Math.PI / 180
        Dim cotAlpha As Double = Math.Cos(a) / Math.Sin(a)

        ' NTC 2008 §4.1.2.1.3.2, eq. 4.1.18: VRsd = 0.9·d·Asw/s·fyd·(cotα + cotθ)·sinα.
        Dim VRds As Double = 0.9 * d * Asw / s * fyd * (cotAlpha + cotTheta) * Math.Sin(a)

        ' Eq. 4.1.19: VRcd = 0.9·d·bw·αc·f'cd·(cotα + cotθ)/(1 + cot²θ), f'cd = 0.5·fcd; αc from
        ' the mean axial stress σcp = N/Ac.
        Dim sigmacp As Double = N * 1000 / (b * h)
        Dim alphac As Double = 1
        If sigmacp > 0 And sigmacp < 0.25 * fcd Then
            alphac = 1 + sigmacp / fcd
        ElseIf sigmacp >= 0.25 * fcd And sigmacp <= 0.5 * fcd Then
            alphac = 1.25
        ElseIf sigmacp > 0.5 * fcd Then
            alphac = 2.5 * (1 - sigmacp / fcd)
        End If
        Dim VRdmax As Double = 0.9 * d * b * alphac * 0.5 * fcd * (cotAlpha + cotTheta) / (1 + cotTheta ^ 2)

        ' CNR-DT 200 R1/2013 §4.3.3.2: debonding strength ffdd = (1/γf,d)·sqrt(2·Ef·ΓFd/tf) with
        ' γf,d = 1.2 and tf the thickness of all the layers; effective strength ffed for a U wrap
        ' or, with ffd = ηa·ffk/γf (γf = 1.1) and φR = 0.2 + 1.6·rc/bw (rc/bw ≤ 0.5), a full wrap.
        Dim t As Double = tf * ns
        Dim ffdd As Double = 1 / 1.2 * Math.Sqrt(2 * Ef * GFD / t)
        Dim bt As Double = beta * Math.PI / 180
        Dim z As Double = Math.Min(0.9 * d, hw)
        Dim ffed As Double
        If adU Then
            ffed = ffdd * (1 - 1 / 3 * led * Math.Sin(bt) / z)
        Else
            Dim phiR As Double = 0.2 + 1.6 * Math.Min(rc / b, 0.5)
            Dim ffd As Double = eta * ffk / 1.1
            ffed = ffdd * (1 - 1 / 6 * led * Math.Sin(bt) / z) + 0.5 * (phiR * ffd - ffdd) * (1 - led * Math.Sin(bt) / z)
        End If

        ' VRd,f = (1/γRd)·0.9·d·ffed·2·tf·(cotθ + cotβ)·bf/pf, γRd = 1.2.
        Dim VRdf As Double = 1 / 1.2 * 0.9 * d * ffed * 2 * t * (cotTheta + Math.Cos(bt) / Math.Sin(bt)) * bf / pf

        Return Math.Min(VRds + VRdf, VRdmax) / 1000
    End Function

    ''' <summary>Fills a picker's list from a bin\system catalogue and selects its first line.</summary>
    Public Sub RiempiCatalogo(lista As ComboBox, catalogo As String)
        lista.Items.Clear()
        lista.Items.AddRange(IO.File.ReadAllLines(My.Application.Info.DirectoryPath & "\bin\system\" & catalogo & ".velvodor"))
        lista.SelectedItem = lista.Items(0)
    End Sub

    ''' <summary>
    ''' The products of a type and material: fabric catalogues carry an "N" suffix, pultruded ones
    ''' none, as in RinforzoTaglio.
    ''' </summary>
    Public Sub RiempiProdotti(lista As ComboBox, tipo As String, materiale As String)
        If tipo = "Tessuto" Then
            RiempiCatalogo(lista, "tessuti_" & materiale & "N")
        ElseIf tipo = "Pultruso" Then
            RiempiCatalogo(lista, "pultrusi_" & materiale)
        End If
    End Sub

    ''' <summary>Shows a product's properties, each line of propmeccrinf being name|Ef|ffk|tf|epsfk.</summary>
    Public Sub MostraProprieta(prodotto As String, Ef As Control, ffk As Control, tf As Control, epsfk As Control)
        For Each riga In IO.File.ReadAllLines(My.Application.Info.DirectoryPath & "\bin\system\propmeccrinf.velvodor")
            Dim campi() = riga.Split("|"c)
            If prodotto = campi(0) Then
                Ef.Text = campi(1)
                ffk.Text = campi(2)
                tf.Text = campi(3)
                epsfk.Text = campi(4)
            End If
        Next
    End Sub

End Module
