' Holds the program's shared state as public module fields: a Word automation application and
' document, four Boolean switches, and long runs of Double and Boolean values grouped under
' Italian headings, mostly by name prefix. The module declares no methods, so nothing here
' computes, checks or links these values, and the code that writes a field and the code that later
' reads it must agree on the order between them. Every field starts at its type default (0 for
' Double, False for Boolean, Nothing for the two Word references) and keeps its last written value
' for the life of the running program. A field left at 0 looks the same as one deliberately set to
' 0, so a reader cannot tell an unfilled input from a real zero.
Imports Microsoft.Office.Interop
''' <summary>
''' A Visual Basic Module makes every member implicitly Shared, so each field below exists once per
''' running application and is reachable by its bare name from any code in the project; there is no
''' instance to create, and a second calculation overwrites the values left by the first.
''' </summary>
Module VariabiliGlobali

    'word
    Public oWord As Word.Application
    ''' <summary>
    ''' Both Word references are COM interop types resolved through the Microsoft.Office.Interop
    ''' import; they stay Nothing until some code assigns them, so calling a member on either before
    ''' that raises a NullReferenceException.
    ''' </summary>
    Public oDoc As Word.Document

    'SLU
    Public oRinforzoSolaio As Boolean
    ''' <summary>
    ''' Four independent flags under the SLU heading; nothing here ties them to the numeric groups
    ''' below, so setting or clearing a flag neither fills nor resets any field.
    ''' </summary>
    Public oRinforzoTrave As Boolean
    Public oRinforzoPilastro As Boolean
    Public oRinforzoNodi As Boolean

    'solaio A
    Public Sbt_Global As Double
    ''' <summary>
    ''' No unit is recorded for these values, so the unit of each is fixed only by the code that
    ''' writes it. An unset Double divides without an exception: 1.0 / 0 gives positive infinity and
    ''' 0 / 0 gives NaN, and either result then spreads silently through later arithmetic.
    ''' </summary>
    Public Sht_Global As Double
    Public Shs_Global As Double
    Public Sl_Global As Double
    Public Scop_Global As Double
    Public Sbs_Global As Double
    Public SFC_Global As Double
    Public Sfcm_Global As Double
    Public Sfctm_Global As Double
    Public SEc_Global As Double
    Public Sfcd_Global As Double
    Public SAs1_Global As Double
    Public SAs2_Global As Double
    Public SEs_Global As Double
    Public Sfyd_Global As Double

    ''' <summary>
    ''' The SF run repeats the same stems as the TF and PF runs further down (Ef, ffk, epsfk, bf,
    ''' tf, ns, led, lb, GFD, kb, eta, Msd, Mrd, xu, Mcr), but its last field is spelled
    ''' Sepsfd_Global, without the F.
    ''' </summary>
    Public SFEf_Global As Double
    Public SFffk_Global As Double
    Public SFepsfk_Global As Double
    Public SFbf_Global As Double
    Public SFtf_Global As Double
    Public SFns_Global As Double
    Public SFled_Global As Double
    Public SFlb_Global As Double
    Public SFGFD_Global As Double
    Public SFkb_Global As Double
    Public SFeta_Global As Double
    Public SFMsd_Global As Double
    Public SFMrd_Global As Double
    Public SFxu_Global As Double
    Public SFMcr_Global As Double
    Public Sepsfd_Global As Double

    ''' <summary>
    ''' This run has five fields, and the last is named FVtf_Global rather than starting with SV, so
    ''' it must be referenced by exactly that name.
    ''' </summary>
    Public SVEf_Global As Double
    Public SVffk_Global As Double
    Public SVepsfk_Global As Double
    Public SVbf_Global As Double
    Public FVtf_Global As Double

    'Trave A
    Public TFC_Global As Double
    ''' <summary>
    ''' The beam geometry uses Tbase and Th where the slab uses Sbt, Sht, Shs and Sbs, while the
    ''' beam material fields match the slab ones stem for stem after the T prefix.
    ''' </summary>
    Public Tbase_Global As Double
    Public Th_Global As Double
    Public Tl_Global As Double
    Public Tcop_Global As Double
    'Dati Materiali 
    Public Tfcm_Global As Double
    Public Tfctm_Global As Double
    Public TEc_Global As Double
    Public Tfcd_Global As Double
    Public TAs1_Global As Double
    Public TAs2_Global As Double
    Public TEs_Global As Double
    Public Tfyd_Global As Double
    'Dati Rinforzo
    '   flessione
    Public TFEf_Global As Double
    Public TFffk_Global As Double
    Public TFepsfk_Global As Double
    Public TFbf_Global As Double
    Public TFtf_Global As Double
    Public TFns_Global As Double
    Public TFled_Global As Double
    Public TFlb_Global As Double
    Public TFGFD_Global As Double
    Public TFkb_Global As Double
    Public TFeta_Global As Double
    Public TFMsd_Global As Double
    Public TFMrd_Global As Double
    Public TFxu_Global As Double
    Public TFMcr_Global As Double
    Public TFepsfd_Global As Double
    ''' <summary>
    ''' Only the beam bending run adds these two N-suffixed values beside TFMsd and TFMrd; the slab
    ''' and column bending runs have no counterpart, so code that copies between runs must handle
    ''' these two on their own.
    ''' </summary>
    Public TFMsdN_Global As Double
    Public TFMrdN_Global As Double
    '   taglio
    Public TTVsd_Global As Double
    Public TTalpha_Global As Double
    Public TTAs_Global As Double
    Public TTs_Global As Double
    Public TTVrd_Global As Double
    Public TTled_Global As Double
    Public TTlb_Global As Double
    Public TTbeta_Global As Double
    Public TTGFD_Global As Double
    Public TTkb_Global As Double
    Public TThw_Global As Double
    Public TTEf_Global As Double
    Public TTtf_Global As Double
    Public TTffk_Global As Double
    Public TTepsfk_Global As Double
    Public TTns_Global As Double
    Public TTbf_Global As Double
    Public TTpf_Global As Double
    Public TTeta_Global As Double
    Public TTadU_Global As Boolean
    Public TTEspNO_Global As Boolean


    'Pilastro A
    Public PFC_Global As Double
    ''' <summary>
    ''' Pl_global is spelled with a lowercase g; Visual Basic identifiers are case-insensitive, so
    ''' Pl_Global and Pl_global name this same field.
    ''' </summary>
    Public Pl_global As Double
    Public Pbase_Global As Double
    'Dati Sollecitazioni di Calcolo
    Public PNsd_Global As Double
    Public PMsd_Global As Double
    Public PVsd_Global As Double
    'Dati Geometrici
    Public Ph_Global As Double
    Public PCop_Global As Double
    'Dati Materiali 
    Public Pfcm_Global As Double
    Public Pfctm_Global As Double
    Public PEc_Global As Double
    Public Pfcd_Global As Double
    Public PAs1_Global As Double
    Public PAs2_Global As Double
    Public PEs_Global As Double
    Public Pfyd_Global As Double
    'rinforzo flessione
    Public PFEf_Global As Double
    Public PFffk_Global As Double
    Public PFepsfk_Global As Double
    Public PFbf_Global As Double
    Public PFtf_Global As Double
    Public PFns_Global As Double
    Public PFled_Global As Double
    Public PFlb_Global As Double
    Public PFGFD_Global As Double
    Public PFkb_Global As Double
    Public PFeta_Global As Double
    Public PFMsd_Global As Double
    Public PFMrd_Global As Double
    Public PFxu_Global As Double
    Public PFMcr_Global As Double
    Public PFepsfd_Global As Double
    'rinforzo taglio
    Public PTVsd_Global As Double
    Public PTalpha_Global As Double
    Public PTAs_Global As Double
    Public PTs_Global As Double
    Public PTVrd_Global As Double
    Public PTled_Global As Double
    Public PTlb_Global As Double
    Public PTbeta_Global As Double
    Public PTGFD_Global As Double
    Public PTkb_Global As Double
    Public PThw_Global As Double
    Public PTEf_Global As Double
    Public PTtf_Global As Double
    Public PTffk_Global As Double
    Public PTepsfk_Global As Double
    Public PTns_Global As Double
    Public PTbf_Global As Double
    Public PTpf_Global As Double
    Public PTeta_Global As Double
    Public PTadU_Global As Boolean
    Public PTEspNO_Global As Boolean

    'rinforzo confinamento
    Public PCEf_Global As Double
    Public PCffk_Global As Double
    Public PCtf_Global As Double
    Public PCns_Global As Double
    Public PCepsfk_Global As Double
    Public PCAs_Global As Double
    Public PCContinuo As Boolean
    Public PCbf_Global As Double
    Public PCpf_Global As Double
    Public PCeta_Global As Double
    Public PCalphaf_Global As Double
    Public PCNrd_Global As Double
    Public PCNsd_Global As Double
    Public PCfleff_Global As Double
    Public PCkeff_Global As Double
    Public PCDiam_Global As Double
    Public PCCAc_Global As Double
    Public PCBase_Global As Double
    Public PCH_Global As Double
    Public PCRAc_Global As Double
    Public PCrc_Global As Double

    'Parete A
    Public NFC_Global As Double
    ''' <summary>
    ''' Wall values under this heading use two naming styles, NE_G_PA_ fields and the
    ''' _Global-suffixed NFC and NP fields; both are plain module fields and behave the same.
    ''' </summary>
    Public NE_G_PA_B As Double
    Public NE_G_PA_H As Double
    Public NE_G_PA_S As Double
    Public NE_G_PA_INC As Double
    Public NE_G_PA_tau As Double
    Public NE_G_PA_fc As Double
    Public NE_G_PA_EMur As Double

    Public NPNsd_Global As Double
    Public NPB_Global As Double
    Public NPH_Global As Double
    Public NPCop_Global As Double
    'Dati Materiali 
    Public NPfcm_Global As Double
    Public NPfctm_Global As Double
    Public NPEc_Global As Double
    Public NPfcd_Global As Double
    Public NPAs1_Global As Double
    Public NPAs2_Global As Double
    Public NPAst_Global As Double
    Public NPalpha_Global As Double
    Public NPSst_Global As Double
    Public NPfym_Global As Double
    Public NPEs_Global As Double
    Public NPfyd_Global As Double
    Public NPrc_Global As Double

    Public Vc_Global As Double 'valore taglio di calcolo reminforzo 
    ''' <summary>
    ''' oTamponatura is declared As Double, while the similarly named oTamponaturaI near the end of
    ''' the module is a Boolean.
    ''' </summary>
    Public oTamponatura As Double

    ''' <summary>
    ''' The same eight stems (bf, tf, gamma, ns, Ef, ffk, epsfk, eta) recur under NE_G_PAR_,
    ''' NI_G_PAR_, NE_G_RN_ and NI_G_RN_, so each group is stored separately even when it holds the
    ''' same kind of value.
    ''' </summary>
    Public NE_G_PAR_bf As Double
    Public NE_G_PAR_tf As Double
    Public NE_G_PAR_gamma As Double  'tensione caratteristica di rottura
    Public NE_G_PAR_ns As Double
    Public NE_G_PAR_Ef As Double
    Public NE_G_PAR_ffk As Double
    Public NE_G_PAR_epsfk As Double
    Public NE_G_PAR_eta As Double

    ''' <summary>
    ''' Hrd carries the PAR group name while Hed carries PA, so this pair is split across two naming
    ''' families despite being declared together.
    ''' </summary>
    Public NE_G_PAR_Hrd As Double
    Public NE_G_PA_Hed As Double

    'rinforzo a disgiunzione
    Public NI_G_PAR_bf As Double
    Public NI_G_PAR_tf As Double
    Public NI_G_PAR_gamma As Double  'tensione caratteristica di rottura
    Public NI_G_PAR_ns As Double
    Public NI_G_PAR_Ef As Double
    Public NI_G_PAR_ffk As Double
    Public NI_G_PAR_epsfk As Double
    Public NI_G_PAR_eta As Double


    'Traviesse esterne
    'materiali parete
    Public NE_G_M_fcm As Double
    Public NE_G_M_fctm As Double
    Public NE_G_M_Ec As Double
    Public NE_G_M_fcd As Double
    Public NE_G_M_fym As Double
    Public NE_G_M_Es As Double
    Public NE_G_M_fyd As Double
 
    'flessione dx
    Public NE_G_T_B As Double
    Public NE_G_T_H As Double
    Public NE_G_T_c As Double
    Public NE_G_T_rc As Double
    Public NE_G_T_As1 As Double
    Public NE_G_T_As2 As Double
    Public NE_G_T_Ast As Double
    Public NE_G_T_alpha As Double
    Public NE_G_T_Sst As Double

    'pilastro sx
    Public NE_G_PS_L As Double
    Public NE_G_PS_B As Double
    Public NE_G_PS_H As Double
    Public NE_G_PS_c As Double
    Public NE_G_PS_rc As Double
    Public NE_G_PS_As1 As Double
    Public NE_G_PS_As2 As Double
    Public NE_G_PS_Ast As Double
    Public NE_G_PS_alpha As Double
    Public NE_G_PS_Sst As Double
    Public NE_G_PS_NSd As Double

    'pilastro dx 
    Public NE_G_PI_B As Double
    Public NE_G_PI_H As Double
    Public NE_G_PI_c As Double
    Public NE_G_PI_rc As Double
    Public NE_G_PI_As1 As Double
    Public NE_G_PI_As2 As Double
    Public NE_G_PI_Ast As Double
    Public NE_G_PI_alpha As Double
    Public NE_G_PI_Sst As Double
    Public NE_G_PI_Nsd As Double
    Public NE_G_PI_L As Double

    'calcolo Vjhd
    Public NE_G_pc As Double
    Public NE_G_pt As Double
    Public NE_G_prc As Double
    Public NE_G_prt As Double
    Public NE_G_ptf As Double
    Public NE_G_fa As Double
    ''' <summary>
    ''' These two, and their NI_G_ twins, are the only values in the module whose unit the code
    ''' states, so every other unit is left to the code that writes it.
    ''' </summary>
    Public NE_G_vjb As Double 'vjb in kN
    Public NE_G_vjh As Double 'vjh in kN
    Public oTaglioPannelloNodo As Boolean


    'FRP nodo
    Public NE_G_RN_bf As Double
    Public NE_G_RN_tf As Double
    Public NE_G_RN_gamma As Double  'tensione caratteristica di rottura
    Public NE_G_RN_ns As Double
    Public NE_G_RN_Ef As Double
    Public NE_G_RN_ffk As Double
    Public NE_G_RN_epsfk As Double
    Public NE_G_RN_eta As Double


    ''' <summary>
    ''' The internal-joint materials, panel and Hrd/Hed fields repeat the external ones under NI_G_,
    ''' so the two joint kinds never share storage, and filling one leaves the other holding its
    ''' previous values.
    ''' </summary>
    Public NI_G_M_fcm As Double
    Public NI_G_M_fctm As Double
    Public NI_G_M_Ec As Double
    Public NI_G_M_fcd As Double
    Public NI_G_M_fym As Double
    Public NI_G_M_Es As Double
    Public NI_G_M_fyd As Double

    Public NI_G_PA_B As Double
    Public NI_G_PA_H As Double
    Public NI_G_PA_S As Double
    Public NI_G_PA_INC As Double
    Public NI_G_PA_tau As Double
    Public NI_G_PA_fc As Double
    Public NI_G_PA_EMur As Double

    Public NI_G_PAR_Hrd As Double
    Public NI_G_PA_Hed As Double


    'Traviesse interne
    'flessione 1
    Public NI_G_T_B As Double
    Public NI_G_T_H As Double
    Public NI_G_T_c As Double
    Public NI_G_T_rc As Double
    Public NI_G_T_As1 As Double
    Public NI_G_T_As2 As Double
    Public NI_G_T_Ast As Double
    Public NI_G_T_alpha As Double
    Public NI_G_T_Sst As Double
    'flessione 2
    Public NI_G_T_B2 As Double
    Public NI_G_T_H2 As Double
    Public NI_G_T_c2 As Double
    Public NI_G_T_rc2 As Double
    Public NI_G_T_As12 As Double
    Public NI_G_T_As22 As Double
    Public NI_G_T_Ast2 As Double
    Public NI_G_T_alpha2 As Double
    Public NI_G_T_Sst2 As Double

    'pilastro sx
    Public NI_G_PS_L As Double
    Public NI_G_PS_B As Double
    Public NI_G_PS_H As Double
    Public NI_G_PS_c As Double
    Public NI_G_PS_rc As Double
    Public NI_G_PS_As1 As Double
    Public NI_G_PS_As2 As Double
    Public NI_G_PS_Ast As Double
    Public NI_G_PS_alpha As Double
    Public NI_G_PS_Sst As Double
    Public NI_G_PS_NSd As Double

    'pilastro dx 
    Public NI_G_PI_B As Double
    Public NI_G_PI_H As Double
    Public NI_G_PI_c As Double
    Public NI_G_PI_rc As Double
    Public NI_G_PI_As1 As Double
    Public NI_G_PI_As2 As Double
    Public NI_G_PI_Ast As Double
    Public NI_G_PI_alpha As Double
    Public NI_G_PI_Sst As Double
    Public NI_G_PI_Nsd As Double
    Public NI_G_PI_L As Double


    'calcolo Vjhd
    Public NI_G_pc As Double
    Public NI_G_pt As Double
    Public NI_G_prc As Double
    Public NI_G_prt As Double
    Public NI_G_ptf As Double
    Public NI_G_fa As Double
    Public NI_G_vjb As Double 'vjb in kN
    Public NI_G_vjh As Double 'vjh in kN

    Public NI_G_RN_bf As Double
    Public NI_G_RN_tf As Double
    Public NI_G_RN_gamma As Double  'tensione caratteristica di rottura
    Public NI_G_RN_ns As Double
    Public NI_G_RN_Ef As Double
    Public NI_G_RN_ffk As Double
    Public NI_G_RN_epsfk As Double
    Public NI_G_RN_eta As Double


    ''' <summary>
    ''' These switches and NIFC_Global sit apart from the NI_G_ groups; until some code sets them,
    ''' any branch that tests one of these flags takes its False path.
    ''' </summary>
    Public oNodoInterno As Boolean
    Public oTamponaturaI As Boolean
    Public oTaglioPannelloNodoI As Boolean
    Public oTaglioTraveNodoI As Boolean
    Public oDuttilitaI As Boolean
    Public NIFC_Global As Double

    'pannello
    Public oAsT1 As Boolean
    Public oAsT2 As Boolean
    Public oAsT3 As Boolean

End Module
