' Opens a lookup for one filter slot of the form. It builds an uppercased "TABLE.FIELD" key from
' strCampo and matches it against fixed lists, each tied to a named zoom that runs with the
' current company and a fresh CLE__PATB parameter object. The value picked in a zoom is read back
' from the shared NTSZOOM.strIn and passed to setPz_Val(i) only when it is non-empty and differs
' from getPz_Val(i). A key with no dedicated zoom instead opens a modal FRM__HLVL dialog through
' oCleIstp and saves its result with SalvaValore. Nothing runs unless NTSFindControlForZoom
' returns a control, and errors are routed to GestError.
Option Strict Off
Option Explicit On

Imports SytaVan.CLN__STD
Imports SytaVan.CLE__STANDARD
Imports SytaVan.CLE__CLDP
Imports SytaVan.CLE__CTRL
Imports SytaVan.CLE__MENU
Imports SytaVan.CLE__VARP
Imports DevExpress.XtraEditors
Partial Public Class FRM__ISTP
    Inherits FRM__CHIL

#Region " Metodi Form a Run Time "


    ' *********************************
    ' APERTURA ZOOM TABELLA Filtrato
    ' *********************************
    Public Overridable Sub ApriZoomTabella(ByVal i As Integer, ByVal strTabella As String, ByVal strCampo As String)
        ' The control found here is used only as a gate. When no control qualifies for a zoom, the
        ' routine does nothing at all.
        Dim oCtrl As Control = NTSFindControlForZoom()
        ' This exit comes before the Try block, so no dialog form has been created yet and the
        ' Finally cleanup is not needed on this path.
        If oCtrl Is Nothing Then Exit Sub
        ' A fresh parameter object is made for each call. Only the movement-reason branch sets any
        ' of its fields, so every other zoom receives it untouched.
        Dim oPatb As New CLE__PATB
        ' This object is only handed to mdlForm.Init in the Case Else branch. The dedicated zoom
        ' branches never use it.
        Dim oCldp As New CLE__CLDP
        ' The variable starts as Nothing so the Finally block can tell whether NTSNewFormModal
        ' ever returned a form. If the creation call throws, the variable stays Nothing and no
        ' Dispose is attempted.
        Dim mdlForm As FRM__HLVL = Nothing
        Try
            ' The dialog form is created before the field is matched, so it exists, and is
            ' disposed, even when a dedicated zoom branch runs and the dialog is never shown.
            ' Option Strict Off lets this assignment compile without an explicit cast.
            mdlForm = NTSNewFormModal("FRM__HLVL")
            ' Matching is exact after uppercasing, and the key must include the table prefix. For
            ' example "anagra.an_conto" becomes "ANAGRA.AN_CONTO" and opens ZOOMANAGRAC, but a
            ' bare "AN_CONTO" matches no list and falls to Case Else. A Nothing strCampo throws
            ' here, and the exception is handled by the Catch block.
            Select Case strCampo.ToUpper
                ' Account fields from many tables, including the CF and second-account variants,
                ' share the ZOOMANAGRAC lookup.
                Case "ANAGRA.AN_CONTO", _
                "BUDGET.BU_CONTO", _
                "CODARFO.CAF_CONTO", _
                "COMMESS.CO_CONTO", _
                "DESTDIV.DD_CONTO", _
                "KEYMAG.KM_CONTO", _
                "KEYORD.KO_CONTO", _
                "KEYPRB.KM_CONTO", _
                "LISTINI.LC_CONTO", _
                "LISTSEL.LSE_CONTO", _
                "MOVIVA.MI_CONTO", _
                "ORDLIST.OL_CONTO", _
                "PERPROV.PER_CONTO", _
                "PRINOT.PN_CONTO", _
                "PROBUDGET.PB_CONTO", _
                "PROVVIG.PV_CONTO", _
                "SCADEN.SC_CONTO", _
                "SCONTI.SO_CONTO", _
                "TESTMAG.TM_CONTO", _
                "TESTORD.TD_CONTO", _
                "TESTPRB.TM_CONTO", _
                "ALLOLE.AO_CODICE", _
                "MOVIVA.MI_CONTOCF", _
                "PRINOT.PN_CONTOCF", _
                "TESTMAG.TM_CONTO2", _
                "TESTPRB.TM_CONTO2"
                    ' Each zoom receives DittaCorrente, so the values offered are those of the
                    ' current company.
                    NTSZOOM.ZoomStrIn("ZOOMANAGRAC", DittaCorrente, oPatb)
                    ' Both comparisons are always evaluated because VB "And" does not
                    ' short-circuit. For example, if getPz_Val(i) is "C001", choosing "C001" again
                    ' leaves the slot alone, choosing "C002" calls setPz_Val(i), and an empty
                    ' strIn never overwrites the slot.
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case "PRIANA.PA_CONTO"
                    ' PRIANA.PA_CONTO is the only key routed to ZOOMANAGCA, unlike the other
                    ' account fields above.
                    NTSZOOM.ZoomStrIn("ZOOMANAGCA", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                ' Supplier-style account fields on ARTICO, TABCAGE and TABMAGA use ZOOMANAGRAF
                ' rather than ZOOMANAGRAC.
                Case "ARTICO.AR_FORN", _
                "ARTICO.AR_FORN2", _
                "TABCAGE.TB_CODFORN", _
                "TABMAGA.TB_MAGCONTO"
                    NTSZOOM.ZoomStrIn("ZOOMANAGRAF", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case "ARTICO.AR_CODMARC"
                    ' Only ARTICO.AR_CODMARC uses ZOOMTABMARC.
                    NTSZOOM.ZoomStrIn("ZOOMTABMARC", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                ' Contra-account and ledger-account fields, mostly from the TABPE and TABCAUC
                ' setup tables, share ZOOMANAGRAS.
                Case "MOVIVA.MI_CONTROP", _
                "PRINOT.PN_CONTROP", _
                "SCADEN.SC_CONTROP", _
                "TABBANC.TB_CONBANC", _
                "TABCAUC.TB_CONTIVA", _
                "TABCAUC.TB_CD_1", _
                "TABCAUC.TB_CD_2", _
                "TABCAUC.TB_CD_3", _
                "TABCAUC.TB_CD_4", _
                "TABCAUC.TB_CA_1", _
                "TABCAUC.TB_CA_2", _
                "TABCAUC.TB_CA_3", _
                "TABCAUC.TB_CA_4", _
                "TABPEAC.TB_ACONCAS", _
                "TABPEAC.TB_ACONABAT", _
                "TABPEAC.TB_ACONABPA", _
                "TABPEAC.TB_ACONOMAG", _
                "TABPEAC.TB_ACONRIBO", _
                "TABPEAC.TB_ACONRIIN", _
                "TABPEAC.TB_ACONRIAC", _
                "TABPEAC.TB_ACONCAUZ", _
                "TABPECG.TB_CONEFF", _
                "TABPECG.TB_CONABAT", _
                "TABPECG.TB_CONABPA", _
                "TABPECG.TB_CONDCAT", _
                "TABPECG.TB_CONDCPA", _
                "TABPEVE.TB_CONCAS", _
                "TABPEVE.TB_CONABAT", _
                "TABPEVE.TB_CONABPA", _
                "TABPEVE.TB_CONOMAG", _
                "TABPEVE.TB_CONRIBO", _
                "TABPEVE.TB_CONRIIN", _
                "TABPEVE.TB_CONRIAC", _
                "TABPEVE.TB_CONCAUZ"
                    NTSZOOM.ZoomStrIn("ZOOMANAGRAS", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case "MOVMAG.MM_CONTOCONTR", _
                "MOVORD.MO_CONTOCONTR", _
                "MOVPRB.MM_CONTOCONTR"
                    ' The three CONTOCONTR movement fields use ZOOMCOMUNI, not any of the account
                    ' zooms above.
                    NTSZOOM.ZoomStrIn("ZOOMCOMUNI", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                ' Every article-code column across the article, movement, price-list, budget and
                ' ZZ tables shares ZOOMARTICO. A new article-code column needs its key added to
                ' this list, or it will fall through to the generic dialog.
                Case "ARTICO.AR_CODART", _
                "ARTDEF.AD_CODART", _
                "ARTDEFX.ADX_CODART", _
                "ARTLIF.AL_CODART", _
                "ARTPRO.AP_CODART", _
                "ARTPROX.APX_CODART", _
                "ARTVAL.AX_CODART", _
                "BARCODE.BC_CODART", _
                "BUDGETD.BUD_CODART", _
                "CODARFO.CAF_CODART", _
                "KEYMAG.KM_CODART", _
                "KEYORD.KO_CODART", _
                "KEYPRB.KM_CODART", _
                "LISTINI.LC_CODART", _
                "MOVMAG.MM_CODART", _
                "MOVORD.MO_CODART", _
                "MOVPRB.MM_CODART", _
                "ORDLIST.OL_CODART", _
                "PERPROV.PER_CODART", _
                "PRIANA.PA_CODART", _
                "PROBUDGETD.PBD_CODART", _
                "SCONTI.SO_CODART", _
                "ZZAGAD.ZZ_CODART", _
                "ZZXAGAD.ZZX_CODART", _
                "MOVOFF.MO_CODART"
                    NTSZOOM.ZoomStrIn("ZOOMARTICO", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case "ANAGRA.AN_AGENTE", _
                "ANAGRA.AN_AGENTE2", _
                "PERPROV.PER_CODCAGE", _
                "PROVVIG.PV_CODAGE", _
                "SCADEN.SC_CODCAGE", _
                "TESTMAG.TM_CODAGE", _
                "TESTMAG.TM_CODAGE2", _
                "TESTORD.TD_CODAGEN", _
                "TESTORD.TD_CODAGEN2", _
                "TESTPRB.TM_CODAGEN", _
                "TESTPRB.TM_CODAGEN2"
                    ' Agent fields, including the second-agent variants, share ZOOMTABCAGE.
                    NTSZOOM.ZoomStrIn("ZOOMTABCAGE", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case "ANAGRA.AN_CATEG"
                    ' ANAGRA.AN_CATEG is the only key for ZOOMTABCATE.
                    NTSZOOM.ZoomStrIn("ZOOMTABCATE", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                ' Both CODESE and CODIVA fields map to ZOOMTABCIVA, including the eight numbered
                ' TM_CODIVA_n slots on TESTMAG and TESTPRB.
                Case "ANAGRA.AN_CODESE", _
                "ARTICO.AR_CODIVA", _
                "MOVIVA.MI_CODIVA", _
                "MOVMAG.MM_CODIVA", _
                "MOVORD.MO_CODIVA", _
                "MOVPRB.MM_CODIVA", _
                "ORDLIST.OL_CODIVA", _
                "PRINOT.PN_CODIVA", _
                "TABENAS.TB_CODIVFT", _
                "TABPRIV.TB_PCODIVA", _
                "TESTMAG.TM_CODESE", _
                "TESTMAG.TM_CODIVA_1", _
                "TESTMAG.TM_CODIVA_2", _
                "TESTMAG.TM_CODIVA_3", _
                "TESTMAG.TM_CODIVA_4", _
                "TESTMAG.TM_CODIVA_5", _
                "TESTMAG.TM_CODIVA_6", _
                "TESTMAG.TM_CODIVA_7", _
                "TESTMAG.TM_CODIVA_8", _
                "TESTORD.TD_CODESE", _
                "TESTPRB.TM_CODESE", _
                "TESTPRB.TM_CODIVA_1", _
                "TESTPRB.TM_CODIVA_2", _
                "TESTPRB.TM_CODIVA_3", _
                "TESTPRB.TM_CODIVA_4", _
                "TESTPRB.TM_CODIVA_5", _
                "TESTPRB.TM_CODIVA_6", _
                "TESTPRB.TM_CODIVA_7", _
                "TESTPRB.TM_CODIVA_8"
                    NTSZOOM.ZoomStrIn("ZOOMTABCIVA", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                ' All twenty TABANAZ MASCLI_n and MASFOR_n slots, numbered 1 to 10, are listed one
                ' by one. An eleventh slot would not be matched by this list.
                Case "ANAGRA.AN_CODMAST", _
                "PRIANA.PA_MASTRO", _
                "TABANAZ.TB_MASCLI_1", _
                "TABANAZ.TB_MASCLI_2", _
                "TABANAZ.TB_MASCLI_3", _
                "TABANAZ.TB_MASCLI_4", _
                "TABANAZ.TB_MASCLI_5", _
                "TABANAZ.TB_MASCLI_6", _
                "TABANAZ.TB_MASCLI_7", _
                "TABANAZ.TB_MASCLI_8", _
                "TABANAZ.TB_MASCLI_9", _
                "TABANAZ.TB_MASCLI_10", _
                "TABANAZ.TB_MASFOR_1", _
                "TABANAZ.TB_MASFOR_2", _
                "TABANAZ.TB_MASFOR_3", _
                "TABANAZ.TB_MASFOR_4", _
                "TABANAZ.TB_MASFOR_5", _
                "TABANAZ.TB_MASFOR_6", _
                "TABANAZ.TB_MASFOR_7", _
                "TABANAZ.TB_MASFOR_8", _
                "TABANAZ.TB_MASFOR_9", _
                "TABANAZ.TB_MASFOR_10"
                    NTSZOOM.ZoomStrIn("ZOOMTABMAST", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case "ANAGRA.AN_CODPAG", _
                "PROVVIG.PV_CODPAGA", _
                "SCADEN.SC_CODPAGA", _
                "TESTMAG.TM_CODPAGA", _
                "TESTORD.TD_CODPAGA", _
                "TESTPRB.TM_CODPAGA"
                    ' Payment-code fields share ZOOMTABPAGA.
                    NTSZOOM.ZoomStrIn("ZOOMTABPAGA", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case "ANAGRA.AN_PORTO", _
                "TESTMAG.TM_PORTO", _
                "TESTORD.TD_PORTO", _
                "TESTPRB.TM_PORTO"
                    ' PORTO fields share ZOOMTABPORT. TM_CODPORT is a separate key that goes to
                    ' ZOOMTABMPOR further down.
                    NTSZOOM.ZoomStrIn("ZOOMTABPORT", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case "ANAGRA.AN_VALUTA", _
                "ARTVAL.AX_CODVALU", _
                "CAMBI.WXCODVALU", _
                "LISTINI.LC_CODVALU", _
                "MOVIVA.MI_CODVALU", _
                "ORDLIST.OL_CODVALU", _
                "PRIANA.PA_CODVALU", _
                "PRINOT.PN_CODVALU", _
                "SCADEN.SC_CODVALU", _
                "TESTMAG.TM_VALUTA", _
                "TESTORD.TD_VALUTA", _
                "TESTPRB.TM_VALUTA"
                    ' Currency fields share ZOOMTABVALU. CAMBI.WXCODVALU has no underscore and
                    ' matches only if written exactly that way.
                    NTSZOOM.ZoomStrIn("ZOOMTABVALU", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case "ANAGRA.AN_VETT", _
                "TESTMAG.TM_VETTOR", _
                "TESTORD.TD_VETTOR", _
                "TESTPRB.TM_VETTOR"
                    ' Carrier fields share ZOOMTABVETT.
                    NTSZOOM.ZoomStrIn("ZOOMTABVETT", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case "ANAGRA.AN_ZONA", _
                "DESTDIV.DD_CODZONA"
                    ' Zone fields share ZOOMTABZONE.
                    NTSZOOM.ZoomStrIn("ZOOMTABZONE", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                ' Warehouse fields, including the second-warehouse and MAGDISIMP variants, share
                ' ZOOMTABMAGA. The list is not sorted, so scan all of it before adding a key.
                Case "KEYMAG.KM_MAGAZ", _
                "KEYORD.KO_MAGAZ", _
                "KEYPRB.KM_MAGAZ", _
                "ARTPRO.AP_MAGAZ", _
                "MOVMAG.MM_MAGAZ", _
                "MOVMAG.MM_MAGAZ2", _
                "MOVMAG.MM_MAGDISIMP", _
                "MOVMAG.MM_MAGDISIMP2", _
                "MOVORD.MO_MAGAZ", _
                "MOVORD.MO_MAGAZ2", _
                "MOVPRB.MM_MAGAZ", _
                "MOVPRB.MM_MAGAZ2", _
                "MOVPRB.MM_MAGDISIMP", _
                "MOVPRB.MM_MAGDISIMP2", _
                "ORDLIST.OL_MAGAZ", _
                "ORDLIST.OL_MAGAZ2", _
                "TABTPBF.TB_TMAGAZZ", _
                "TABTPBF.TB_TMAGAZZ2", _
                "TESTMAG.TM_MAGAZ", _
                "TESTMAG.TM_MAGAZ2", _
                "TESTORD.TD_MAGAZ", _
                "TESTORD.TD_MAGAZ2", _
                "TESTPRB.TM_MAGAZ", _
                "ARTDEF.AD_MAGAZ", _
                "TESTPRB.TM_MAGAZ2"
                    NTSZOOM.ZoomStrIn("ZOOMTABMAGA", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case "ARTICO.AR_CODPDON"
                    ' ARTICO.AR_CODPDON is the only key for ZOOMTABPDON.
                    NTSZOOM.ZoomStrIn("ZOOMTABPDON", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case "ARTICO.AR_CONTROA", _
                "ARTICO.AR_CONTROP", _
                "MOVMAG.MM_CONTROP", _
                "MOVORD.MO_CONTROP", _
                "MOVPRB.MM_CONTROP", _
                "ORDLIST.OL_CONTROP", _
                "TABCOPE.TB_OCODCONTR", _
                "TABTPBF.TB_TCONTRO", _
                "TESTMAG.TM_CONTROP", _
                "TESTORD.TD_CONTROP", _
                "TESTPRB.TM_CONTROP"
                    ' Contra-account fields on articles, movements and documents share
                    ' ZOOMTABCOVE. This is a different lookup from the CONTROP keys on MOVIVA,
                    ' PRINOT and SCADEN, which go to ZOOMANAGRAS.
                    NTSZOOM.ZoomStrIn("ZOOMTABCOVE", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case "ARTICO.AR_FAMPROD", _
                "BUDGET.BU_CODCFAM", _
                "BUDGETD.BUD_CODCFAM", _
                "BUDGETDMEN.BUDM_CODCFAM", _
                "BUDGETMEN.BUM_CODCFAM", _
                "MOVMAG.MM_CODCFAM", _
                "MOVORD.MO_CODCFAM", _
                "MOVPRB.MM_CODCFAM", _
                "ORDLIST.OL_CODCFAM", _
                "PRIANA.PA_CODCFAM"
                    ' CFAM fields across articles, budgets and movements share ZOOMTABCFAM.
                    NTSZOOM.ZoomStrIn("ZOOMTABCFAM", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case "ARTICO.AR_GRUPPO", _
                "TABSGME.TB_CODGRUPM"
                    ' Group and subgroup use separate zooms. ZOOMTABGMER here is followed by
                    ' ZOOMTABSGME for AR_SOTGRU.
                    NTSZOOM.ZoomStrIn("ZOOMTABGMER", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case "ARTICO.AR_SOTGRU"
                    NTSZOOM.ZoomStrIn("ZOOMTABSGME", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case "BUDGET.BU_CODCENA", _
                "BUDGETD.BUD_CODCENA", _
                "BUDGETDMEN.BUDM_CODCENA", _
                "BUDGETMEN.BUM_CODCENA", _
                "MOVMAG.MM_CODCENA", _
                "MOVORD.MO_CODCENA", _
                "MOVPRB.MM_CODCENA", _
                "ORDLIST.OL_CODCENA", _
                "PRIANA.PA_CODCENA", _
                "TABCOPE.TB_OCODCENA", _
                "TABTPBF.TB_VCODCEN", _
                "TESTMAG.TM_CODCENA", _
                "TESTORD.TD_CODCENA", _
                "TESTPRB.TM_CODCENA"
                    ' CENA fields share ZOOMTABCENA.
                    NTSZOOM.ZoomStrIn("ZOOMTABCENA", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case "PRIANA.PA_CODLAVO", _
                "PROBUDGETD.PBD_CODLAVO", _
                "TABCOPE.TB_OCODLAVO", _
                "BUDGETD.BUD_CODLAVO"
                    ' LAVO fields share ZOOMTABLAVO.
                    NTSZOOM.ZoomStrIn("ZOOMTABLAVO", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case "CONDBAN.CB_CAUSALE", _
                "PRINOT.PN_CAUSALE", _
                "SCADEN.SC_CAUSALE"
                    ' These CAUSALE keys go to ZOOMTABCAUC. The MOVMAG and MOVPRB causale keys are
                    ' routed to ZOOMTABCAUM below instead.
                    NTSZOOM.ZoomStrIn("ZOOMTABCAUC", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)


                Case "CONDBAN.CB_CODBANC", _
                "SCADEN.SC_CODBANC", _
                "TASSI.TX_CODBANC"
                    ' Bank-code fields share ZOOMTABBANC.
                    NTSZOOM.ZoomStrIn("ZOOMTABBANC", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case "LISTINI.LC_CODTPRO", _
                "PERPROV.PER_CODTPRO"
                    ' TPRO fields share ZOOMTABTPRO.
                    NTSZOOM.ZoomStrIn("ZOOMTABTPRO", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case "MOVMAG.MM_CAUSALE", _
                "MOVMAG.MM_CAUSALE2", _
                "MOVPRB.MM_CAUSALE", _
                "MOVPRB.MM_CAUSALE2", _
                "TABTPBF.TB_TCAUMAG", _
                "TABTPBF.TB_TCAUTRA", _
                "TESTMAG.TM_CAUSALE", _
                "TESTMAG.TM_CAUSTRA", _
                "TESTORD.TD_CAMBIO", _
                "TESTPRB.TM_CAUSALE", _
                "TESTPRB.TM_CAUSTRA"
                    ' Passo la password valida per eseguire lo zoom anche sulle causali nascoste, se presente nella tabella
                    oPatb.strCodPdc = "*"
                    ' This is the only branch that changes oPatb before zooming. Both fields must
                    ' be set before ZoomStrIn so that ZOOMTABCAUM sees them.
                    oPatb.nEscomp = -1
                    ' Because oPatb is new on every call, these settings do not carry over into
                    ' later lookups.
                    NTSZOOM.ZoomStrIn("ZOOMTABCAUM", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case "PRIANA.PA_CODCOPE"
                    ' Each remaining single-purpose key below follows the same zoom-then-compare
                    ' pattern. Only the zoom name changes.
                    NTSZOOM.ZoomStrIn("ZOOMTABCOPE", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case "TABCAGE.TB_CODTBEN"
                    NTSZOOM.ZoomStrIn("ZOOMTABENAS", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case "TABMAST.TB_CLASMAST"
                    NTSZOOM.ZoomStrIn("ZOOMTABCLAS", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case "TESTMAG.TM_CODASPE", _
                "TESTORD.TD_CODASPE", _
                "TESTPRB.TM_CODASPE"
                    NTSZOOM.ZoomStrIn("ZOOMTABASPE", DittaCorrente, oPatb)
                    ' ASPE fields on the three document headers share ZOOMTABASPE.
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case "TESTMAG.TM_CODNTRA", _
                "TESTPRB.TM_CODNTRA"
                    NTSZOOM.ZoomStrIn("ZOOMTABNTRA", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case "TESTMAG.TM_CODPORT", _
                "TESTPRB.TM_CODPORT"
                    NTSZOOM.ZoomStrIn("ZOOMTABMPOR", DittaCorrente, oPatb)
                    ' TM_CODPORT maps to ZOOMTABMPOR, which is distinct from the PORTO fields that
                    ' use ZOOMTABPORT.
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case "TESTMAG.TM_CODRSTA", "TESTPRB.TM_CODRSTA"
                    NTSZOOM.ZoomStrIn("ZOOMTABRSTA", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case "TESTMAG.TM_TIPOBF", _
                "TESTORD.TD_TIPOBF", "TESTPRB.TM_TIPOBF"
                    NTSZOOM.ZoomStrIn("ZOOMTABTPBF", DittaCorrente, oPatb)
                    ' TIPOBF fields share ZOOMTABTPBF.
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case "TESTOFF.TD_CODLEAD", _
                "LEADS.LE_CODLEAD"
                    ' Lead codes from both TESTOFF and LEADS share ZOOMLEADS.
                    NTSZOOM.ZoomStrIn("ZOOMLEADS", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Val(i) And NTSZOOM.strIn <> "" Then setPz_Val(i)

                Case Else
                    ' strTabella is used only on this path. Table and field are written into
                    ' oCleIstp before the dialog starts, and the dialog reads them from the entity
                    ' it is given.
                    oCleIstp.strHlvlTabella = strTabella
                    oCleIstp.strHlvlCampo = strCampo

                    ' The dialog is initialised with oMenu, the CLE__CLDP made at the top of the
                    ' routine, and the current company. InitEntity must follow Init and precede
                    ' ShowDialog so the dialog has its data before it opens.
                    mdlForm.Init(oMenu, oCldp, DittaCorrente, Nothing)
                    mdlForm.InitEntity(oCleIstp)
                    ' ShowDialog blocks until the modal form closes, so strHlvlValore is read only
                    ' after the user has finished.
                    mdlForm.ShowDialog()
                    ' The result comes back through the shared oCleIstp entity, not from a return
                    ' value. An empty value means nothing is saved.
                    Dim strCodice As String = oCleIstp.strHlvlValore
                    If strCodice <> "" Then
                        ' Unlike the lookup branches, this path saves any non-empty code without
                        ' comparing it with the current value of slot i.
                        oCleIstp.SalvaValore(i, edPz_Codform.Text, strCodice)
                    End If

            End Select

        Catch ex As Exception
            ' Any exception from a zoom, the dialog or a save is passed to GestError with the form
            ' and the application's error info and log file, and is not rethrown.
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            ' Runs on success, on the handled error and on every Case branch, and releases the
            ' dialog form whenever NTSNewFormModal produced one.
            If (Not mdlForm Is Nothing) Then mdlForm.Dispose()
            mdlForm = Nothing
        End Try
    End Sub
#End Region

End Class
