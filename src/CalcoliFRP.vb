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

End Module
