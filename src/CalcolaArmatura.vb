Imports DevComponents.DotNetBar

''' <summary>
''' Steel area from the number of bars and their diameter: A = n · π · φ² / 4 in mm². Each helper
''' (CalcolaArmaturaSup, CalcolaArmaturaInf, CalcolaArmaturaLong) writes the area into the box that
''' opened it, on the screen of the element being edited, then hides.
''' </summary>
Public MustInherit Class CalcolaArmatura

    ''' <summary>Puts the area into the calling screen's box and the element's global.</summary>
    Protected MustOverride Sub Scrivi(area As Double)

    Private Sub ConfermaBT_Click(sender As Object, e As EventArgs) Handles ConfermaBT.Click
        Dim area As Double
        Try
            NumeroTB.Text = Replace(NumeroTB.Text, ".", ",")
            DiametroTB.Text = Replace(DiametroTB.Text, ".", ",")
            ' One decimal, as the box shows it, so the global holds the value the user sees.
            area = Math.Round(Convert.ToDouble(NumeroTB.Text) * Math.PI * Convert.ToDouble(DiametroTB.Text) ^ 2 / 4, 1)
        Catch ex As Exception
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.ButtonsDividerVisible = False
            MessageBoxEx.Show("Compilare i campi vuoti.", "ATTENZIONE")
            Exit Sub
        End Try
        Scrivi(area)
        Me.Hide()
    End Sub

End Class

Public Class CalcolaArmaturaSup
    Inherits CalcolaArmatura

    Public Sub New()
        Text = "Area armatura superiore"
    End Sub

    Protected Overrides Sub Scrivi(area As Double)
        If oRinforzoSolaio = True Then
            RinforzoSolaio.AreaArmSUPTB.Text = area
            SAs2_Global = area
        ElseIf oRinforzoTrave = True Then
            RinforzoTrave.AreaArmSUPTB.Text = area
            TAs2_Global = area
        ElseIf oRinforzoPilastro = True Then
            RinforzoPilastro.AreaArmSupTB.Text = area
            PAs2_Global = area
        End If
    End Sub
End Class

Public Class CalcolaArmaturaInf
    Inherits CalcolaArmatura

    Public Sub New()
        Text = "Area armatura inferiore"
    End Sub

    Protected Overrides Sub Scrivi(area As Double)
        If oRinforzoSolaio = True Then
            RinforzoSolaio.AreaArmInfTB.Text = area
            SAs1_Global = area
        ElseIf oRinforzoTrave = True Then
            RinforzoTrave.AreaArmInfTB.Text = area
            TAs1_Global = area
        ElseIf oRinforzoPilastro = True Then
            RinforzoPilastro.AreaArmInfTB.Text = area
            PAs1_Global = area
        End If
    End Sub
End Class

''' <summary>The circular column's longitudinal bars; AslTB's TextChanged writes PCAs.</summary>
Public Class CalcolaArmaturaLong
    Inherits CalcolaArmatura

    Public Sub New()
        Text = "Area armatura longitudinale"
    End Sub

    Protected Overrides Sub Scrivi(area As Double)
        RinforzoPilastro.AslTB.Text = area
        PCAs_Global = area
    End Sub
End Class
