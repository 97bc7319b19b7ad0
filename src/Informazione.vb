''' <summary>
''' A small window that explains a quantity, a blank picture placeholder above the text. The "?"
''' labels and the menus of the element screens open the windows below.
''' </summary>
Public MustInherit Class Informazione

    ''' <summary>
    ''' Protected, so only the subclasses below create these windows; each passes a fixed title and
    ''' body text and adds nothing else.
    ''' </summary>
    Protected Sub New(titolo As String, testo As String)
        InitializeComponent()
        ' Runs after InitializeComponent, which sets up the designed controls such as TestoLBL, so
        ' the label exists when it is assigned.
        Text = titolo
        TestoLBL.Text = testo
    End Sub

End Class

Public Class InfoSolaio
    Inherits Informazione

    Public Sub New()
        ' Units differ between windows: the floor and panel texts state cm, the
        ' shear-strengthening ones mm.
        MyBase.New("Geometria del solaio", "Solaio a travetti: altezza del travetto (h t) e spessore della soletta (h s) misurati in verticale, base del travetto (b t) e interasse tra i travetti (i) misurati in orizzontale. Tutte le misure in cm.")
    End Sub
End Class

Public Class InfoPannello
    Inherits Informazione

    Public Sub New()
        MyBase.New("Pannello di tamponatura", "Lunghezza (l) e altezza (h) del pannello misurate tra le facce dei pilastri e delle travi che lo delimitano; spessore (t) della muratura. Misure in cm.")
    End Sub
End Class

Public Class InfoHw
    Inherits Informazione

    Public Sub New()
        MyBase.New("Altezza interessata dal rinforzo", "h w: altezza, misurata in verticale sulla faccia laterale dell'elemento, del tratto coperto dal rinforzo a taglio. In mm.")
    End Sub
End Class

Public Class InfoBetaw
    Inherits Informazione

    Public Sub New()
        MyBase.New("Inclinazione delle fibre", "β: angolo tra la direzione delle fibre del rinforzo a taglio e l'asse dell'elemento, in gradi (90° per fibre perpendicolari all'asse).")
    End Sub
End Class

Public Class ToS
    Inherits Informazione

    Public Sub New()
        MyBase.New("Termini di servizio", "Il programma è un ausilio al calcolo. I risultati vanno controllati dall'ingegnere che firma il progetto, che ne resta responsabile.")
    End Sub
End Class

Public Class Info
    Inherits Informazione

    Public Sub New()
        ' Title and version are read from the assembly information when the window is built, so
        ' the text follows the built assembly rather than a fixed string.
        MyBase.New("Informazioni su " & My.Application.Info.Title, My.Application.Info.Title & " versione " & My.Application.Info.Version.ToString())
    End Sub
End Class
