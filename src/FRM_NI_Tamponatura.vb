''' <summary>
''' This is the input window for the infill panel beside the lower column of the joint. Each box is
''' filtered to numbers as it is typed, converted on Validated into its NI_G_PA_ value, and the
''' inclination is derived from H and L.
''' </summary>
Public Class FRM_NI_Tamponatura


    Private Sub CB_CopiaDX_CheckedChanged(sender As Object, e As EventArgs)


    End Sub

    Private Sub BT_Save_Click(sender As Object, e As EventArgs) Handles BT_Save.Click

        ' Dichiaro l'array TBs, che servirà per effettuare il LOOP di controllo sui NullOrEmpty delle TB
        Dim TBs() As DevComponents.DotNetBar.Controls.TextBoxX = {LPannTB, HPannTB, SPannTB, tauTB, fcMurTB, EMurTB}
        Dim c As Integer ' variabile di conteggio di casella text piene
        For i = 0 To UBound(TBs)
            ' Moving focus to each box in turn fires Validated on the box just left, so every
            ' field is parsed and stored in its NI_G_PA_ value before the count below is checked.
            TBs(i).Focus()
            If String.IsNullOrEmpty(TBs(i).Text) = False Then ' Se la casella TB non è vuota aggiunge 1 al contatore "c"
                c += 1
            Else
                ' Each empty box subtracts one, so c reaches UBound(TBs) + 1 = 6 only when all six
                ' boxes hold text. A single empty box gives at most 5 - 1 = 4.
                c -= 1 ' altrimenti toglie 1 dal contatore "c"
            End If
        Next i

        If c = UBound(TBs) + 1 Then ' se tutte le TBs sono piene procede con l'analisi,
            ' The form is hidden rather than closed, so the entered text is still there when it is
            ' shown again for "Modifica".
            Me.Hide()

            ' modifico il testo sul tasto BTN_CTamp in FRM_NodoInterno
            FRM_NodoInterno.BTN_CTamp.Text = "Modifica"

            ' New panel data makes earlier joint results stale. The check label and details button
            ' are hidden, and report generation is disabled.
            FRM_NodoInterno.VerLBL.Visible = False
            FRM_NodoInterno.DetailsVerificheNodiBT.Visible = False
            FRM_NodoInterno.GenRelBT.Enabled = False


        Else ' Altrimenti richiede l'inserimento delle sole TB vuote
            DevComponents.DotNetBar.MessageBoxEx.EnableGlass = False
            DevComponents.DotNetBar.MessageBoxEx.ButtonsDividerVisible = False
            DevComponents.DotNetBar.MessageBoxEx.Show("Compilare i campi vuoti.", "ATTENZIONE")

            For i = 0 To UBound(TBs)
                If String.IsNullOrEmpty(TBs(i).Text) Then
                    ' Focus goes to the first empty box in TBs order: L, H, S, tau, fc, E.
                    TBs(i).Focus() ' posiziona il focus sulla prima TB vuota col LOOP crescente
                    Exit For
                End If
            Next i
        End If

    End Sub

    Private Sub LPannTB_Validated(sender As Object, e As EventArgs) Handles LPannTB.Validated
        Try
            ' Ridefinisco il punto con la virgola, così da accettare da un dato inserito con il punto o con la virgola
            LPannTB.Text = Replace(LPannTB.Text, ".", ",")
            ' Dots become commas so input typed with either separator is read the same way. If
            ' conversion fails, the box is cleared so that Save asks for it again.
            NI_G_PA_B = Convert.ToDouble(LPannTB.Text)
        Catch ex As Exception
            LPannTB.Text = ""

        End Try
    End Sub

    Private Sub HPannTB_Validated(sender As Object, e As EventArgs) Handles HPannTB.Validated
        Try
            ' Ridefinisco il punto con la virgola, così da accettare da un dato inserito con il punto o con la virgola
            HPannTB.Text = Replace(HPannTB.Text, ".", ",")
            ' Same conversion as for LPannTB. A failed parse clears the box.
            NI_G_PA_H = Convert.ToDouble(HPannTB.Text)
        Catch ex As Exception
            HPannTB.Text = ""

        End Try
    End Sub

    Private Sub SPannTB_Validated(sender As Object, e As EventArgs) Handles SPannTB.Validated
        Try
            ' Ridefinisco il punto con la virgola, così da accettare da un dato inserito con il punto o con la virgola
            SPannTB.Text = Replace(SPannTB.Text, ".", ",")
            ' Same conversion as for LPannTB. A failed parse clears the box.
            NI_G_PA_S = Convert.ToDouble(SPannTB.Text)
        Catch ex As Exception
            SPannTB.Text = ""

        End Try
    End Sub

    Private Sub tauTB_Validated(sender As Object, e As EventArgs) Handles tauTB.Validated
        Try
            ' Ridefinisco il punto con la virgola, così da accettare da un dato inserito con il punto o con la virgola
            tauTB.Text = Replace(tauTB.Text, ".", ",")
            ' Same conversion as for LPannTB. A failed parse clears the box.
            NI_G_PA_tau = Convert.ToDouble(tauTB.Text)
        Catch ex As Exception
            tauTB.Text = ""

        End Try
    End Sub

    Private Sub fcMurTB_Validated(sender As Object, e As EventArgs) Handles fcMurTB.Validated
        Try
            ' Ridefinisco il punto con la virgola, così da accettare da un dato inserito con il punto o con la virgola
            fcMurTB.Text = Replace(fcMurTB.Text, ".", ",")
            ' Same conversion as for LPannTB. A failed parse clears the box.
            NI_G_PA_fc = Convert.ToDouble(fcMurTB.Text)
        Catch ex As Exception
            fcMurTB.Text = ""

        End Try
    End Sub

    Private Sub EMurTB_Validated(sender As Object, e As EventArgs) Handles EMurTB.Validated
        Try
            ' Ridefinisco il punto con la virgola, così da accettare da un dato inserito con il punto o con la virgola
            EMurTB.Text = Replace(EMurTB.Text, ".", ",")
            ' Same conversion as for LPannTB. A failed parse clears the box.
            NI_G_PA_EMur = Convert.ToDouble(EMurTB.Text)
        Catch ex As Exception
            EMurTB.Text = ""

        End Try
    End Sub

    Private Sub LPannTB_TextChanged(sender As Object, e As EventArgs) Handles LPannTB.TextChanged
        Try
            '_______________________________________
            ' Calcolo l'inclinazione in rad e trasformo in gradi
            Dim AngRad As Double
            ' Inclination is atan(H / L) in degrees. For example, H = 300 and L = 400 give
            ' atan(0.75) = 36.87°, shown as "36.9". An empty or non-numeric box throws here, and
            ' the previous angle stays displayed.
            AngRad = Math.Atan(Convert.ToDouble(Replace(HPannTB.Text, ".", ",") / Convert.ToDouble(Replace(LPannTB.Text, ".", ","))))

            ' Calcolo Inclinazione in gradi
            Dim AngDeg As Double
            AngDeg = AngRad * 180 / Math.PI

            ' inserisco angolo in deg nelle TB 
            IncPannTB.Text = AngDeg.ToString("N1")

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' This handler does the same calculation as LPannTB_TextChanged, so the angle refreshes
    ''' whichever dimension is edited.
    ''' </summary>
    Private Sub HPannTB_TextChanged(sender As Object, e As EventArgs) Handles HPannTB.TextChanged
        Try
            '_______________________________________
            ' Calcolo l'inclinazione in rad e trasformo in gradi
            Dim AngRad As Double
            AngRad = Math.Atan(Convert.ToDouble(Replace(HPannTB.Text, ".", ",") / Convert.ToDouble(Replace(LPannTB.Text, ".", ","))))

            ' Calcolo Inclinazione in gradi
            Dim AngDeg As Double
            AngDeg = AngRad * 180 / Math.PI

            ' inserisco angolo in deg nelle TB 
            IncPannTB.Text = AngDeg.ToString("N1")

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' All three dimension "?" labels open the same InfoPannello form.
    ''' </summary>
    Private Sub LPannInfo_Click(sender As Object, e As EventArgs) Handles LPannInfo.Click
        ' mostra il form informativo InfoPannello
        InfoPannello.Show()
    End Sub

    Private Sub HPannInfo_Click(sender As Object, e As EventArgs) Handles HPannInfo.Click
        ' mostra il form informativo InfoPannello
        InfoPannello.Show()
    End Sub

    Private Sub SPannInfo_Click(sender As Object, e As EventArgs) Handles SPannInfo.Click
        ' mostra il form informativo InfoPannello
        InfoPannello.Show()
    End Sub

    ''' <summary>
    ''' On load, the balloon tips are attached to the "?" labels. The dimension tips point to
    ''' InfoPannello, and the strength tips to where tau0 and fm can be taken from.
    ''' </summary>
    Private Sub FRM_NI_Tamponatura_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' BalloonTip degli info-button L, H , S
        BalloonTip1.ShowAlways = True
        'Hides the close button.
        BalloonTip1.ShowCloseButton = False
        ' Seta il testo da mostrare nel BalloonTip per ogni contrl
        BalloonTip1.SetBalloonText(LPannInfo, "Clicca per maggiori dettagli.")
        BalloonTip1.SetBalloonText(HPannInfo, "Clicca per maggiori dettagli.")
        BalloonTip1.SetBalloonText(SPannInfo, "Clicca per maggiori dettagli.")

        ' BalloonTip degli info-resistenze_muratura
        BalloonTip2.ShowAlways = True
        BalloonTip2.ShowCloseButton = False
        BalloonTip2.SetBalloonText(tau0Info, "Ricavabile da prove in situ o dalla circolare esplicativa delle NTC.")
        BalloonTip2.SetBalloonText(fmInfo, "Ricavabile da prove in situ o dalla circolare esplicativa delle NTC.")

    End Sub

    'Questa sub permette di inserire dei valori che successivamente utilizzerà
    ' per il calcolo (in possesso già dei dati dovrà modificare i dati già inseriti)

    Private Sub LPannTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles LPannTB.KeyPress
        ' This is a keystroke filter. Digits (48 to 57), backspace (8), code 24, "." and "," pass.
        ' Every other key is turned into Chr(0), which the text box does not insert.
        Try
            Dim c As Short

            ' input devono essere solo numeri del tratto <0.
            c = Asc(e.KeyChar)

            ' inclusi anche i valori decimale posti sia . che ,

            If c < 48 And c <> 24 And c <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                c = 0
            ElseIf c > 57 Then
                c = 0
            End If

            ' Se inserisco il PUNTO lo modifico in VIRGOLA
            If e.KeyChar = "." Then
                ' A dot is always stored as a comma, so the text holds a single kind of decimal
                ' separator.
                c = 44 ' Decimal value 44 = "," := Critical point
            End If

            ' necessaria riga di ocodice che toglie inserimento se casella vuota e se premuto ","
            If LPannTB.TextLength = 0 And c = 44 Then
                ' A comma is refused as the first character, so the text never starts with a
                ' separator.
                c = 0
            End If

            ' necessaria riga di codice che toglie l'inserimento se la casella contiene già "," e se premuto ","
            If c = 44 And LPannTB.Text.IndexOf(",") >= 0 Then
                ' IndexOf >= 0 matches any comma already present, wherever it sits, which keeps
                ' one separator per value.
                c = 0
            End If

            e.KeyChar = Chr(c)

        Catch ex As Exception
        End Try
    End Sub

    Private Sub HPannTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles HPannTB.KeyPress

        ' This filter is the same as LPannTB_KeyPress.
        Try
            Dim c As Short

            ' input devono essere solo numeri del tratto <0.
            c = Asc(e.KeyChar)

            ' inclusi anche i valori decimale posti sia . che ,

            If c < 48 And c <> 24 And c <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                c = 0
            ElseIf c > 57 Then
                c = 0
            End If

            ' Se inserisco il PUNTO lo modifico in VIRGOLA
            If e.KeyChar = "." Then
                c = 44 ' Decimal value 44 = "," := Critical point
            End If

            ' necessaria riga di ocodice che toglie inserimento se casella vuota e se premuto ","
            If HPannTB.TextLength = 0 And c = 44 Then
                c = 0
            End If

            ' necessaria riga di codice che toglie l'inserimento se la casella contiene già "," e se premuto ","
            If c = 44 And HPannTB.Text.IndexOf(",") >= 0 Then
                c = 0
            End If

            e.KeyChar = Chr(c)

        Catch ex As Exception
        End Try
    End Sub

    Private Sub SPannTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles SPannTB.KeyPress

        ' This filter is the same as LPannTB_KeyPress.
        Try
            Dim c As Short

            ' input devono essere solo numeri del tratto <0.
            c = Asc(e.KeyChar)

            ' inclusi anche i valori decimale posti sia . che ,

            If c < 48 And c <> 24 And c <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                c = 0
            ElseIf c > 57 Then
                c = 0
            End If

            ' Se inserisco il PUNTO lo modifico in VIRGOLA
            If e.KeyChar = "." Then
                c = 44 ' Decimal value 44 = "," := Critical point
            End If

            ' necessaria riga di ocodice che toglie inserimento se casella vuota e se premuto ","
            If SPannTB.TextLength = 0 And c = 44 Then
                c = 0
            End If

            ' necessaria riga di codice che toglie l'inserimento se la casella contiene già "," e se premuto ","
            If c = 44 And SPannTB.Text.IndexOf(",") >= 0 Then
                c = 0
            End If

            e.KeyChar = Chr(c)

        Catch ex As Exception
        End Try
    End Sub


    Private Sub tauTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tauTB.KeyPress
        ' This filter is the same as LPannTB_KeyPress.
        Try
            Dim c As Short

            ' input devono essere solo numeri del tratto <0.
            c = Asc(e.KeyChar)

            ' inclusi anche i valori decimale posti sia . che ,

            If c < 48 And c <> 24 And c <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                c = 0
            ElseIf c > 57 Then
                c = 0
            End If

            ' Se inserisco il PUNTO lo modifico in VIRGOLA
            If e.KeyChar = "." Then
                c = 44 ' Decimal value 44 = "," := Critical point
            End If

            ' necessaria riga di ocodice che toglie inserimento se casella vuota e se premuto ","
            If tauTB.TextLength = 0 And c = 44 Then
                c = 0
            End If

            ' necessaria riga di codice che toglie l'inserimento se la casella contiene già "," e se premuto ","
            If c = 44 And tauTB.Text.IndexOf(",") >= 0 Then
                c = 0
            End If

            e.KeyChar = Chr(c)

        Catch ex As Exception
        End Try
    End Sub

    Private Sub fcMurTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles fcMurTB.KeyPress
        ' This filter is the same as LPannTB_KeyPress.
        Try
            Dim c As Short

            ' input devono essere solo numeri del tratto <0.
            c = Asc(e.KeyChar)

            ' inclusi anche i valori decimale posti sia . che ,

            If c < 48 And c <> 24 And c <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                c = 0
            ElseIf c > 57 Then
                c = 0
            End If

            ' Se inserisco il PUNTO lo modifico in VIRGOLA
            If e.KeyChar = "." Then
                c = 44 ' Decimal value 44 = "," := Critical point
            End If

            ' necessaria riga di ocodice che toglie inserimento se casella vuota e se premuto ","
            If fcMurTB.TextLength = 0 And c = 44 Then
                c = 0
            End If

            ' necessaria riga di codice che toglie l'inserimento se la casella contiene già "," e se premuto ","
            If c = 44 And fcMurTB.Text.IndexOf(",") >= 0 Then
                c = 0
            End If

            e.KeyChar = Chr(c)

        Catch ex As Exception
        End Try
    End Sub

    Private Sub EMurTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles EMurTB.KeyPress
        ' This filter is the same as LPannTB_KeyPress.
        Try
            Dim c As Short

            ' input devono essere solo numeri del tratto <0.
            c = Asc(e.KeyChar)

            ' inclusi anche i valori decimale posti sia . che ,

            If c < 48 And c <> 24 And c <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                c = 0
            ElseIf c > 57 Then
                c = 0
            End If

            ' Se inserisco il PUNTO lo modifico in VIRGOLA
            If e.KeyChar = "." Then
                c = 44 ' Decimal value 44 = "," := Critical point
            End If

            ' necessaria riga di ocodice che toglie inserimento se casella vuota e se premuto ","
            If EMurTB.TextLength = 0 And c = 44 Then
                c = 0
            End If

            ' necessaria riga di codice che toglie l'inserimento se la casella contiene già "," e se premuto ","
            If c = 44 And EMurTB.Text.IndexOf(",") >= 0 Then
                c = 0
            End If

            e.KeyChar = Chr(c)

        Catch ex As Exception
        End Try
    End Sub

End Class
