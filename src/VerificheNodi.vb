Imports System.IO
Imports System.Math

''' <summary>
''' What the external (RinforzoNodi) and internal (FRM_NodoInterno) joint screens compute alike.
''' Each screen finds its beams' and columns' capacities with its own Flessione and
''' PressoFlessione and hands the numbers here: lengths in mm, forces in N, stresses in MPa.
''' </summary>
Module VerificheNodi

    ''' <summary>
    ''' The neutral-axis search: chords between x1 and x2, each new x taking the place of the end
    ''' whose residual has its sign, so that the root stays between them, until the residual f is
    ''' within 0.05 N, at most 10000 steps. f keeps the moment of the last x.
    ''' </summary>
    Public Sub CercaAsseNeutro(f As Func(Of Double, Double), x1 As Double, x2 As Double)
        Dim f1 As Double = f(x1)
        Dim f2 As Double = f(x2)
        Dim iter As Integer = 0
        If f1 * f2 < 0 Then
            Dim x, fx As Double
            Do
                x = x1 - (x2 - x1) / (f2 - f1) * f1
                fx = f(x)
                If fx * f1 < 0 Then
                    x2 = x
                    f2 = fx
                Else
                    x1 = x
                    f1 = fx
                End If
                iter += 1
                If iter > 10000 Then Exit Do
            Loop Until Abs(fx) <= 0.05
        End If
    End Sub

    ''' <summary>
    ''' Joint panel, Circolare 617/2009 §C8.7.2.5: N the axial load of the upper column, Vn the
    ''' horizontal shear of the joint, Ag its horizontal section, fc the design strength.
    ''' σnt = |N/(2Ag) − √((N/(2Ag))² + (Vn/Ag)²)| ≤ 0.3√fc, σnc = N/(2Ag) + √(...) ≤ 0.5·fc.
    ''' </summary>
    Public Sub TensioniPannello(N As Double, Vn As Double, Ag As Double, fc As Double, ByRef pt As Double, ByRef pc As Double, ByRef prt As Double, ByRef prc As Double)
        Dim r As Double = Sqrt((N / (2 * Ag)) ^ 2 + (Vn / Ag) ^ 2)
        pt = Abs(N / (2 * Ag) - r)
        pc = N / (2 * Ag) + r
        prt = 0.3 * Sqrt(fc)
        prc = 0.5 * fc
    End Sub

    ''' <summary>
    ''' Horizontal shear (N) of the joint, as NTC 2008 §7.4.4.3.1 (Vjbd = As·fyd − VC): the joint
    ''' transfers the lesser M of the beams' (Mb) and the columns' (Mc) capacities, kN·m; the beams'
    ''' steel tension T (N, at yield when the beams govern) scales with M, and the column shear Vc
    ''' (kN) follows from M with the columns, of total length L (mm), bent to zero at mid-height:
    ''' Vc·L/2 = M.
    ''' </summary>
    Public Function TaglioNodo(T As Double, Mb As Double, Mc As Double, L As Double) As Double
        Dim M As Double = Min(Mb, Mc)
        Vc_Global = 2 * M * 1000000 / L / 1000
        Return T * M / Mb - Vc_Global * 1000
    End Function

    ''' <summary>
    ''' Design stress of an FRP of total thickness tf and width bf bonded on a face of width b,
    ''' CNR-DT 200 R1/2013: rupture ηa·ffk/γf with γf = 1.10 (§3.3, Tab. 3.2), ffk no more than
    ''' Ef·εfk (εfk in %), and end debonding (§4.1) ffdd = (1/γf,d)·√(2·Ef·ΓFd/tf), γf,d = 1.20,
    ''' ΓFd = kb·kG/FC·√(fcm·fctm), kb = √((2 − bf/b)/(1 + bf/b)) ≥ 1, or 1.18 for bf/b &lt; 0.25,
    ''' kG = 0.023 mm for a pre-cured (pultruded) tipo and 0.037 mm for a wet lay-up one.
    ''' </summary>
    Public Function TensioneFRP(Ef As Double, ffk As Double, epsfk As Double, eta As Double, tf As Double, bf As Double, b As Double, tipo As Object, fcm As Double, fctm As Double) As Double
        Dim kb As Double = If(bf / b < 0.25, 1.18, Max(1, Sqrt((2 - bf / b) / (1 + bf / b))))
        Dim kG As Double = If(CStr(tipo) = "Pultruso", 0.023, 0.037)
        Dim GFd As Double = kb * kG / NFC_Global * Sqrt(fcm * fctm)
        Return Min(eta * Min(ffk, Ef * epsfk / 100) / 1.1, 1 / 1.2 * Sqrt(2 * Ef * GFd / tf))
    End Function

    ''' <summary>
    ''' Stress the panel FRP adds to the principal tension the joint can take: sheets of total
    ''' thickness tf on both faces, at their design stress ffd with fibres at gamma degrees, carry
    ''' across a horizontal section of the joint (thickness bj) the shear stress
    ''' 2·tf·ffd·sinγ·cosγ/bj, which in shear is a principal tension.
    ''' </summary>
    Public Function TensionePannelloFRP(tf As Double, ffd As Double, gamma As Double, bj As Double) As Double
        Return 2 * tf * ffd * Sin(gamma * PI / 180) * Cos(gamma * PI / 180) / bj
    End Function

    ''' <summary>
    ''' Horizontal force (kN) an infill of length l, height h, thickness t brings to the column
    ''' (Ec, Icol, length hcol) at the joint: the lesser of its horizontal shear strength τ0·t·l
    ''' (EN 1998-1 §5.9(4)) and the horizontal part of the crushing of its diagonal strut,
    ''' fm·a·t·cosθ, θ = atan(h/l), with Mainstone's strut width (FEMA 356 §7.5.2.1)
    ''' a = 0.175·(λ1·hcol)^−0.4·√(l² + h²), λ1 = (Em·t·sin2θ / (4·Ec·Icol·h))^¼.
    ''' </summary>
    Public Function AzioneTamponatura(l As Double, h As Double, t As Double, tau0 As Double, fm As Double, Em As Double, Ec As Double, Icol As Double, hcol As Double) As Double
        Dim teta As Double = Atan(h / l)
        Dim lambda1 As Double = (Em * t * Sin(2 * teta) / (4 * Ec * Icol * h)) ^ 0.25
        Dim a As Double = 0.175 * (lambda1 * hcol) ^ -0.4 * Sqrt(l ^ 2 + h ^ 2)
        Return Min(tau0 * t * l, fm * a * t * Cos(teta)) / 1000
    End Function

    ''' <summary>
    ''' Horizontal force (kN) the infill FRP resists: strips of width bf and total thickness tf at
    ''' their design stress ffd on both faces of the column, at gamma degrees from the horizontal.
    ''' </summary>
    Public Function ResistenzaFRPTamponatura(bf As Double, tf As Double, ffd As Double, gamma As Double) As Double
        Return 2 * bf * tf * ffd * Cos(gamma * PI / 180) / 1000
    End Function

    ''' <summary>
    ''' The saves folder the other screens use, created when missing.
    ''' </summary>
    Public Function CartellaSalvataggi() As String
        Dim cartella As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Velvodor Concrete\Salvataggi"
        If Not Directory.Exists(cartella) Then
            Directory.CreateDirectory(cartella)
        End If
        Return cartella
    End Function

    ''' <summary>
    ''' Writes the values of the boxes one a line: a check box as True/False, others as shown.
    ''' </summary>
    Public Sub ScriviCaselle(s As StreamWriter, ParamArray caselle() As Control)
        For Each c As Control In caselle
            If TypeOf c Is CheckBox Then
                s.WriteLine(DirectCast(c, CheckBox).Checked)
            Else
                s.WriteLine(c.Text)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Puts the lines from inizio back into the boxes of a shown form, focusing each as a user
    ''' would, so that each box's Validated stores its value; returns the next line.
    ''' </summary>
    Public Function LeggiCaselle(righe() As String, inizio As Integer, ParamArray caselle() As Control) As Integer
        For Each c As Control In caselle
            If TypeOf c Is CheckBox Then
                DirectCast(c, CheckBox).Checked = CBool(righe(inizio))
            ElseIf TypeOf c Is ComboBox Then
                DirectCast(c, ComboBox).SelectedItem = righe(inizio)
            Else
                c.Text = righe(inizio)
            End If
            c.Focus()
            inizio += 1
        Next
        Return inizio
    End Function

    ''' <summary>
    ''' The report of a joint screen (GenRelBT on RinforzoNodi and FRM_NodoInterno): the joint and
    ''' its materials, then each element that frames in, the infill and the FRP, written from the
    ''' boxes of the screen's own sub-forms and pickers.
    ''' </summary>
    Public Sub RelazioneMateriali(livello As Object, fattore As Control, piano As Object, fcm As Control, fctm As Control, Ec As Control, fcd As Control, fym As Control, Es As Control, fyd As Control)
        Sezione("Nodo e materiali")
        Voce("Livello di conoscenza", livello)
        Voce("Fattore di confidenza", fattore.Text)
        Voce("Piano", piano)
        Voce("fcm", fcm.Text, "MPa")
        Voce("fctm", fctm.Text, "MPa")
        Voce("Ec", Ec.Text, "MPa")
        Voce("fcd", fcd.Text, "MPa")
        Voce("fym", fym.Text, "MPa")
        Voce("Es", Es.Text, "MPa")
        Voce("fyd", fyd.Text, "MPa")
    End Sub

    ''' <summary>A beam or a column: its section and steel, and for a column its length and axial load.</summary>
    Public Sub RelazioneElemento(titolo As String, B As Control, H As Control, c As Control, rc As Control, As1 As Control, As2 As Control, Ast As Control, alpha As Control, Sst As Control, Optional L As Control = Nothing, Optional Nsd As Control = Nothing)
        Sezione(titolo)
        If L IsNot Nothing Then Voce("Lunghezza", L.Text, "cm")
        Voce("Base", B.Text, "cm")
        Voce("Altezza", H.Text, "cm")
        Voce("Copriferro", c.Text, "cm")
        Voce("Raggio di curvatura spigoli", rc.Text, "cm")
        Voce("Area armatura " & If(L Is Nothing, "inferiore", "lato sinistro"), As1.Text, "mm²")
        Voce("Area armatura " & If(L Is Nothing, "superiore", "lato destro"), As2.Text, "mm²")
        Voce("Area armatura trasversale", Ast.Text, "mm²")
        Voce("Inclinazione armatura trasversale", alpha.Text, "°")
        Voce("Passo armatura trasversale", Sst.Text, "cm")
        If Nsd IsNot Nothing Then Voce("Nsd", Nsd.Text, "kN")
    End Sub

    Public Sub RelazioneTamponatura(l As Control, h As Control, t As Control, tau0 As Control, fm As Control, E As Control)
        Sezione("Tamponatura")
        Voce("Lunghezza pannello", l.Text, "cm")
        Voce("Altezza pannello", h.Text, "cm")
        Voce("Spessore pannello", t.Text, "cm")
        Voce("τ0", tau0.Text, "MPa")
        Voce("fm", fm.Text, "MPa")
        Voce("E", E.Text, "MPa")
    End Sub

    ''' <summary>The FRP chosen in RinforzoNodo or RinforzoNodo2.</summary>
    Public Sub RelazioneFRP(titolo As String, tipologia As ComboBox, materiale As ComboBox, prodotto As ComboBox, esposizione As ComboBox, Ef As Control, ffk As Control, tf As Control, epsfk As Control, bf As Control, ns As Control, gamma As Control)
        Sezione(titolo)
        Voce("Tipologia", tipologia.SelectedItem)
        Voce("Materiale", materiale.SelectedItem)
        Voce("Prodotto", prodotto.SelectedItem)
        Voce("Esposizione", esposizione.SelectedItem)
        Voce("Ef", Ef.Text, "MPa")
        Voce("ffk", ffk.Text, "MPa")
        Voce("tf", tf.Text, "mm")
        Voce("εfk", epsfk.Text, "%")
        Voce("Larghezza bf", bf.Text, "mm")
        Voce("Numero strati", ns.Text)
        Voce("Inclinazione fibre", gamma.Text, "°")
    End Sub

    ''' <summary>The joint-panel check with its three verdicts, stresses in MPa.</summary>
    Public Sub RelazionePannello(pc As Double, prc As Double, pt As Double, prt As Double, vjb As Double, vjh As Double, ptf As Double)
        Sezione("Verifica del pannello di nodo (Circolare 617/2009 §C8.7.2.5)")
        Voce("σnc", pc.ToString("N2"), "MPa")
        Voce("0,5·fc", prc.ToString("N2"), "MPa")
        Voce("Compressione", Esito(pc <= prc))
        Voce("σnt", pt.ToString("N2"), "MPa")
        Voce("0,3·√fc", prt.ToString("N2"), "MPa")
        Voce("Trazione senza rinforzo", Esito(pt <= prt))
        Voce("Tensione portata dal rinforzo", ptf.ToString("N2"), "MPa")
        Voce("vjb", vjb.ToString("N2"), "MPa")
        Voce("vjh", vjh.ToString("N2"), "MPa")
        Voce("Trazione con rinforzo", Esito(vjb <= vjh))
    End Sub

    Public Sub RelazioneAzioneTamponatura(Hed As Double, Hrd As Double)
        Sezione("Verifica all'azione della tamponatura")
        Voce("Hed", Hed.ToString("N1"), "kN")
        Voce("Hrd", Hrd.ToString("N1"), "kN")
        Voce("Esito", Esito(Hed <= Hrd))
    End Sub

    Private Function Esito(soddisfatta As Boolean) As String
        Return If(soddisfatta, "VERIFICA SODDISFATTA", "VERIFICA NON SODDISFATTA")
    End Function

End Module
