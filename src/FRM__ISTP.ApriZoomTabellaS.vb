' Opens a lookup for one parameter value on the form, and picks the lookup from the
' table-and-field name that the value is bound to. Each listed field name maps to a named zoom
' opened through NTSZOOM, with the current company and a fresh CLE__PATB. The zoom's result is
' written back through setPz_Vals only when it is non-empty and differs from getPz_Vals(i). Any
' other field falls through to a modal FRM__HLVL dialog, which gets the table and field through
' oCleIstp and returns its choice in that object's strHlvlValore for oCleIstp.SalvaValoreS. Errors
' from every branch go to the shared error handler, and the dialog form is disposed in Finally
' whichever branch ran.
Imports System.Windows.Forms
Imports DevExpress
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Drawing.Printing


Partial Public Class FRM__ISTP
    Inherits FRM__CHIL


#Region "Metodi aggiunti"

    '-----------------------------------------------------------------------------
    Public Overridable Sub ApriZoomTabellaS(ByVal i As Integer, ByVal strTabella As String, ByVal strCampo As String)
        '
        Dim ctl As Control

        '*** TUTTE LE PERSONALIZZAZIONI DEL PARENT-STD
        ctl = NTSFindControlForZoom()
        ' Without a control to zoom on, the method returns here, before any form or helper object
        ' has been created, so there is nothing to dispose.
        If ctl Is Nothing Then Exit Sub
        Dim hlvl As FRM__HLVL = Nothing
        ' A new CLE__PATB is built on each call and passed unchanged to every zoom except the
        ' warehouse-causal one, which sets two of its fields first. Because the object is fresh
        ' each time, those settings never carry over into a later call.
        Dim oPatb As New CLE__PATB()
        Dim oCldp As New CLE__CLDP

        ' Starts empty so that, in the fallback branch, an empty value from the dialog means
        ' nothing is saved.
        Dim rit As String = ""

        ' Everything from creating the dialog form onwards is inside the Try, so a failure in any
        ' zoom or in the dialog reaches the Catch below and the Finally still runs.
        Try
            ' The modal form is created before the field is examined, so it exists for every field
            ' even though only the Case Else branch shows it. The Finally block disposes it in
            ' every case.
            hlvl = NTSNewFormModal("FRM__HLVL")
            ' Upper-casing lets a field name arrive in any letter case, for example
            ' "anagra.an_conto" still matches "ANAGRA.AN_CONTO". Matching is otherwise an exact
            ' string comparison on the "TABLE.FIELD" form, and only the first Case whose list
            ' contains the name runs. A Nothing strCampo throws here and ends in the Catch.
            Select Case strCampo.ToUpper ' Non ho trovato l'analogo della comparazione su db Like
                '... PER I CONTI
                Case "ANAGRA.AN_CONTO", "BUDGET.BU_CONTO", "CODARFO.CAF_CONTO", "COMMESS.CO_CONTO", _
                     "DESTDIV.DD_CONTO", "KEYMAG.KM_CONTO", "KEYORD.KO_CONTO", "KEYPRB.KM_CONTO", "LISTINI.LC_CONTO", _
                     "LISTSEL.LSE_CONTO", "MOVIVA.MI_CONTO", "ORDLIST.OL_CONTO", "PERPROV.PER_CONTO", "PRINOT.PN_CONTO", "PROBUDGET.PB_CONTO", _
                     "PROVVIG.PV_CONTO", "SCADEN.SC_CONTO", "SCONTI.SO_CONTO", "TESTMAG.TM_CONTO", "TESTORD.TD_CONTO", "TESTPRB.TM_CONTO", _
                     "ALLOLE.AO_CODICE", "MOVIVA.MI_CONTOCF", "PRINOT.PN_CONTOCF", "TESTMAG.TM_CONTO2", "TESTPRB.TM_CONTO2"
                    ' Every fixed-zoom branch follows the same two steps: open the named zoom for
                    ' DittaCorrente with oPatb, then compare NTSZOOM.strIn with the value
                    ' currently held at index i.
                    NTSZOOM.ZoomStrIn("ZOOMANAGRAC", DittaCorrente, oPatb)
                    ' Both conditions are always evaluated, because VB's And does not
                    ' short-circuit. As an example, with a current value "C001", a result of
                    ' "C002" calls setPz_Vals(i), while a result of "C001" or "" leaves the value
                    ' untouched.
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)
                Case "PRIANA.PA_CONTO"
                    ' This account field gets its own zoom, separate from the long list of account
                    ' fields in the branch above.
                    NTSZOOM.ZoomStrIn("ZOOMANAGCA", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                    ' PER I FORNITORI    
                Case "ARTICO.AR_FORN", "ARTICO.AR_FORN2", "TABCAGE.TB_CODFORN", "TABMAGA.TB_MAGCONTO"
                    ' Besides the two article supplier fields, the agent and warehouse table
                    ' fields in this list also use the supplier zoom.
                    NTSZOOM.ZoomStrIn("ZOOMANAGRAF", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)
                Case "ARTICO.AR_CODMARC"
                    NTSZOOM.ZoomStrIn("ZOOMTABMARC", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)
                    ' PER LE CONTROPARTI 
                Case "MOVIVA.MI_CONTROP", "PRINOT.PN_CONTROP", "SCADEN.SC_CONTROP", "TABBANC.TB_CONBANC", "TABCAUC.TB_CONTIVA", _
                "TABCAUC.TB_CD_1", "TABCAUC.TB_CD_2", "TABCAUC.TB_CD_3", "TABCAUC.TB_CD_4", _
                "TABCAUC.TB_CA_1", "TABCAUC.TB_CA_2", "TABCAUC.TB_CA_3", "TABCAUC.TB_CA_4", "TABPEAC.TB_ACONCAS", "TABPEAC.TB_ACONABAT", _
                "TABPEAC.TB_ACONABPA", "TABPEAC.TB_ACONOMAG", "TABPEAC.TB_ACONRIBO", "TABPEAC.TB_ACONRIIN", "TABPEAC.TB_ACONRIAC", _
                      "TABPEAC.TB_ACONCAUZ", "TABPECG.TB_CONEFF", "TABPECG.TB_CONABAT", "TABPECG.TB_CONABPA", "TABPECG.TB_CONDCAT", _
                      "TABPECG.TB_CONDCPA", "TABPEVE.TB_CONCAS", "TABPEVE.TB_CONABAT", "TABPEVE.TB_CONABPA", "TABPEVE.TB_CONOMAG", _
                      "TABPEVE.TB_CONRIBO", "TABPEVE.TB_CONRIIN", "TABPEVE.TB_CONRIAC", "TABPEVE.TB_CONCAUZ"

                    ' The counterpart fields of the general-ledger and parameter tables share this
                    ' zoom. The article and document counterpart fields further down use
                    ' ZOOMTABCOVE instead.
                    NTSZOOM.ZoomStrIn("ZOOMANAGRAS", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                Case "MOVMAG.MM_CONTOCONTR", "MOVORD.MO_CONTOCONTR", "MOVPRB.MM_CONTOCONTR"
                    ' These three movement fields use the common zoom rather than any of the
                    ' account zooms above.
                    NTSZOOM.ZoomStrIn("ZOOMCOMUNI", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                    ' PER GLI ARTICOLI

                Case "ARTICO.AR_CODART", "ARTDEF.AD_CODART", "ARTDEFX.ADX_CODART", "ARTLIF.AL_CODART", "ARTPRO.AP_CODART", "ARTPROX.APX_CODART", "ARTVAL.AX_CODART", _
                     "BARCODE.BC_CODART", "BUDGETD.BUD_CODART", "CODARFO.CAF_CODART", "KEYMAG.KM_CODART", "KEYORD.KO_CODART", "KEYPRB.KM_CODART", "LISTINI.LC_CODART", _
                     "MOVMAG.MM_CODART", "MOVORD.MO_CODART", "MOVPRB.MM_CODART", "ORDLIST.OL_CODART", "PERPROV.PER_CODART", _
                     "PRIANA.PA_CODART", "PROBUDGETD.PBD_CODART", "SCONTI.SO_CODART", "ZZAGAD.ZZ_CODART", "ZZXAGAD.ZZX_CODART", "MOVOFF.MO_CODART"
                    ' A single article zoom serves every article-code column listed, across
                    ' master, movement, budget and price tables.
                    NTSZOOM.ZoomStrIn("ZOOMARTICO", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                    ' PER GLI AGENTI
                Case "ANAGRA.AN_AGENTE", "ANAGRA.AN_AGENTE2", "PERPROV.PER_CODCAGE", "PROVVIG.PV_CODAGE", "SCADEN.SC_CODCAGE", "TESTMAG.TM_CODAGE", "TESTMAG.TM_CODAGE2", _
                    "TESTORD.TD_CODAGEN", "TESTORD.TD_CODAGEN2", "TESTPRB.TM_CODAGEN", "TESTPRB.TM_CODAGEN2"
                    NTSZOOM.ZoomStrIn("ZOOMTABCAGE", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                Case "ANAGRA.AN_CATEG" 'PER LE CATEGORIE
                    NTSZOOM.ZoomStrIn("ZOOMTABCATE", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                Case "ANAGRA.AN_CODESE", "ARTICO.AR_CODIVA", "MOVIVA.MI_CODIVA", _
                     "MOVMAG.MM_CODIVA", "MOVORD.MO_CODIVA", "MOVPRB.MM_CODIVA", "ORDLIST.OL_CODIVA" _
                     , "PRINOT.PN_CODIVA", "TABENAS.TB_CODIVFT", "TABPRIV.TB_PCODIVA", "TESTMAG.TM_CODESE", _
                     "TESTMAG.TM_CODIVA_1", "TESTMAG.TM_CODIVA_2", "TESTMAG.TM_CODIVA_3", "TESTMAG.TM_CODIVA_4", "TESTMAG.TM_CODIVA_5", "TESTMAG.TM_CODIVA_6", "TESTMAG.TM_CODIVA_7", "TESTMAG.TM_CODIVA_8", _
                     "TESTORD.TD_CODESE", "TESTPRB.TM_CODESE", "TESTPRB.TM_CODIVA_1", "TESTPRB.TM_CODIVA_2", "TESTPRB.TM_CODIVA_3", "TESTPRB.TM_CODIVA_4", "TESTPRB.TM_CODIVA_5", "TESTPRB.TM_CODIVA_6", "TESTPRB.TM_CODIVA_7", "TESTPRB.TM_CODIVA_8"
                    ' VAT codes and exemption codes in these tables share the same zoom, including
                    ' all eight VAT slots of the document header tables.
                    NTSZOOM.ZoomStrIn("ZOOMTABCIVA", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                    ' PER I CLIENTI E FORNITORI
                Case "ANAGRA.AN_CODMAST", "PRIANA.PA_MASTRO", "TABANAZ.TB_MASCLI_1", "TABANAZ.TB_MASCLI_2", "TABANAZ.TB_MASCLI_3", "TABANAZ.TB_MASCLI_4", "TABANAZ.TB_MASCLI_5", _
                "TABANAZ.TB_MASCLI_6", "TABANAZ.TB_MASCLI_7", "TABANAZ.TB_MASCLI_8", "TABANAZ.TB_MASCLI_9", "TABANAZ.TB_MASCLI_10", "TABANAZ.TB_MASFOR_1", "TABANAZ.TB_MASFOR_2", "TABANAZ.TB_MASFOR_3", _
                "TABANAZ.TB_MASFOR_4", "TABANAZ.TB_MASFOR_5", "TABANAZ.TB_MASFOR_6", "TABANAZ.TB_MASFOR_7", "TABANAZ.TB_MASFOR_8", "TABANAZ.TB_MASFOR_9", "TABANAZ.TB_MASFOR_10"
                    ' The customer and supplier ledger slots 1 to 10 of TABANAZ share this zoom
                    ' with the ledger fields of ANAGRA and PRIANA.
                    NTSZOOM.ZoomStrIn("ZOOMTABMAST", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                Case "ANAGRA.AN_CODPAG", "PROVVIG.PV_CODPAGA", "SCADEN.SC_CODPAGA", "TESTMAG.TM_CODPAGA", "TESTORD.TD_CODPAGA", "TESTPRB.TM_CODPAGA"
                    NTSZOOM.ZoomStrIn("ZOOMTABPAGA", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                    ' PER IL PORTO
                Case "ANAGRA.AN_PORTO", "TESTMAG.TM_PORTO", "TESTORD.TD_PORTO", "TESTPRB.TM_PORTO"  'PER IL PORTO
                    NTSZOOM.ZoomStrIn("ZOOMTABPORT", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                    ' PER VALUTA DELL'ANAGRAFICA
                Case "ANAGRA.AN_VALUTA", "ARTVAL.AX_CODVALU", "CAMBI.WXCODVALU", "LISTINI.LC_CODVALU", "MOVIVA.MI_CODVALU", _
                     "ORDLIST.OL_CODVALU", "PRIANA.PA_CODVALU", "PRINOT.PN_CODVALU", "SCADEN.SC_CODVALU", "TESTMAG.TM_VALUTA", _
                     "TESTORD.TD_VALUTA", "TESTPRB.TM_VALUTA"
                    NTSZOOM.ZoomStrIn("ZOOMTABVALU", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                Case "ANAGRA.AN_VETT", "TESTMAG.TM_VETTOR", "TESTORD.TD_VETTOR", "TESTPRB.TM_VETTOR"
                    NTSZOOM.ZoomStrIn("ZOOMTABVETT", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                    ' PER LE ZONE
                Case "ANAGRA.AN_ZONA", "DESTDIV.DD_CODZONA"
                    NTSZOOM.ZoomStrIn("ZOOMTABZONE", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                    ' PER I MAGAZZINI
                Case "KEYMAG.KM_MAGAZ", "KEYORD.KO_MAGAZ", "KEYPRB.KM_MAGAZ", "ARTPRO.AP_MAGAZ", "MOVMAG.MM_MAGAZ", "MOVMAG.MM_MAGAZ2", "MOVMAG.MM_MAGDISIMP", "MOVMAG.MM_MAGDISIMP2", _
                "MOVORD.MO_MAGAZ", "MOVORD.MO_MAGAZ2", "MOVPRB.MM_MAGAZ", "MOVPRB.MM_MAGAZ2", "MOVPRB.MM_MAGDISIMP", "MOVPRB.MM_MAGDISIMP2", "ORDLIST.OL_MAGAZ", "ORDLIST.OL_MAGAZ2", _
                "TABTPBF.TB_TMAGAZZ", "TABTPBF.TB_TMAGAZZ2", "TESTMAG.TM_MAGAZ", "TESTMAG.TM_MAGAZ2", "TESTORD.TD_MAGAZ", "TESTORD.TD_MAGAZ2", _
                "TESTPRB.TM_MAGAZ", "ARTDEF.AD_MAGAZ", "TESTPRB.TM_MAGAZ2"
                    ' All warehouse columns, both first and second warehouse, use this single
                    ' zoom.
                    NTSZOOM.ZoomStrIn("ZOOMTABMAGA", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                Case "ARTICO.AR_CODPDON" 'PER IL PUNTO DONO
                    NTSZOOM.ZoomStrIn("ZOOMTABPDON", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                    ' PER LE CONTROPARTI
                Case "ARTICO.AR_CONTROA", "ARTICO.AR_CONTROP", "MOVMAG.MM_CONTROP", "MOVORD.MO_CONTROP", "MOVPRB.MM_CONTROP", _
                     "ORDLIST.OL_CONTROP", "TABCOPE.TB_OCODCONTR", "TABTPBF.TB_TCONTRO", "TESTMAG.TM_CONTROP", _
                     "TESTORD.TD_CONTROP", "TESTPRB.TM_CONTROP"
                    NTSZOOM.ZoomStrIn("ZOOMTABCOVE", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                    ' PER LE FAMIGLIE
                Case "ARTICO.AR_FAMPROD", "BUDGET.BU_CODCFAM", "BUDGETD.BUD_CODCFAM", "BUDGETDMEN.BUDM_CODCFAM", "BUDGETMEN.BUM_CODCFAM", _
                     "MOVMAG.MM_CODCFAM", "MOVORD.MO_CODCFAM", "MOVPRB.MM_CODCFAM", "ORDLIST.OL_CODCFAM", "PRIANA.PA_CODCFAM"
                    NTSZOOM.ZoomStrIn("ZOOMTABCFAM", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                Case "ARTICO.AR_GRUPPO", "TABSGME.TB_CODGRUPM" 'PER I GRUPPO MERCEOLOGICO ED IL SOTTOGRUPPO
                    ' The article group field and the group code in the subgroup table share this
                    ' zoom, while the article subgroup field below has its own.
                    NTSZOOM.ZoomStrIn("ZOOMTABGMER", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                Case "ARTICO.AR_SOTGRU"
                    NTSZOOM.ZoomStrIn("ZOOMTABSGME", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                    ' PER IL CENTRO DI COSTO CON LA ZOOM STANDARD
                Case "BUDGET.BU_CODCENA", "BUDGETD.BUD_CODCENA", "BUDGETDMEN.BUDM_CODCENA", "BUDGETMEN.BUM_CODCENA", "MOVMAG.MM_CODCENA", "MOVORD.MO_CODCENA", "MOVPRB.MM_CODCENA", "ORDLIST.OL_CODCENA", _
                 "PRIANA.PA_CODCENA", "TABCOPE.TB_OCODCENA", "TABTPBF.TB_VCODCEN", "TESTMAG.TM_CODCENA", "TESTORD.TD_CODCENA", "TESTPRB.TM_CODCENA"
                    ' Cost-centre fields from budget, movement, order-list and header tables all
                    ' open the standard cost-centre zoom.
                    NTSZOOM.ZoomStrIn("ZOOMTABCENA", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                    ' PER LAVORO
                Case "PRIANA.PA_CODLAVO", "PROBUDGETD.PBD_CODLAVO", "TABCOPE.TB_OCODLAVO", "BUDGETD.BUD_CODLAVO"
                    NTSZOOM.ZoomStrIn("ZOOMTABLAVO", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                    ' PER LE CAUSALI
                Case "CONDBAN.CB_CAUSALE", "PRINOT.PN_CAUSALE", "SCADEN.SC_CAUSALE"
                    NTSZOOM.ZoomStrIn("ZOOMTABCAUC", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)


                    'PER LE TABELLE INTERNA DELLE BANCHE
                Case "CONDBAN.CB_CODBANC", "SCADEN.SC_CODBANC", "TASSI.TX_CODBANC"
                    NTSZOOM.ZoomStrIn("ZOOMTABBANC", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                    'PER LA TABELLA TIPI DI PROVVIGIONE
                Case "LISTINI.LC_CODTPRO", "PERPROV.PER_CODTPRO"
                    NTSZOOM.ZoomStrIn("ZOOMTABTPRO", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                    ' PER LA CAUSALE DI MAGAZZINO
                Case "MOVMAG.MM_CAUSALE", "MOVMAG.MM_CAUSALE2", "MOVPRB.MM_CAUSALE", "MOVPRB.MM_CAUSALE2", "TABTPBF.TB_TCAUMAG", "TABTPBF.TB_TCAUTRA", "TESTMAG.TM_CAUSALE", "TESTMAG.TM_CAUSTRA", "TESTORD.TD_CAMBIO", "TESTPRB.TM_CAUSALE", "TESTPRB.TM_CAUSTRA"
                    ' VIENE POSTO strCodPdc = "*" E nEscomp = -1 PER NON FARE DISCRIMINARE NESSUN VALORE PARTICOLARE
                    oPatb.strCodPdc = "*"
                    ' These are the only lines that change oPatb before a zoom. Since oPatb is not
                    ' shared between calls, the wildcard values affect only this one zoom.
                    oPatb.nEscomp = -1
                    ' TESTORD.TD_CAMBIO is listed in this branch, so it opens the warehouse-causal
                    ' zoom like the causal fields.
                    NTSZOOM.ZoomStrIn("ZOOMTABCAUM", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                    ' PER LE LA CARICA ED I COMPONENTI
                Case "PRIANA.PA_CODCOPE" 'PER LE CARICHE
                    NTSZOOM.ZoomStrIn("ZOOMTABCOPE", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                Case "TABCAGE.TB_CODTBEN" 'PER LE ATTIVITA.
                    NTSZOOM.ZoomStrIn("ZOOMTABENAS", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                Case "TABMAST.TB_CLASMAST" 'PER LE CLASSIFICAZIONI
                    NTSZOOM.ZoomStrIn("ZOOMTABCLAS", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                    ' PER LA TABELLA ASPETTO ESTERIORE DEI BENI
                Case "TESTMAG.TM_CODASPE", "TESTORD.TD_CODASPE", "TESTPRB.TM_CODASPE"
                    NTSZOOM.ZoomStrIn("ZOOMTABASPE", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                Case "TESTMAG.TM_CODNTRA", "TESTPRB.TM_CODNTRA" 'PER LA NATURA TRANSAZIONE DOCUMENTO
                    NTSZOOM.ZoomStrIn("ZOOMTABNTRA", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                Case "TESTMAG.TM_CODPORT", "TESTPRB.TM_CODPORT" 'PER LA TABELLA DEI PORTI DEI MOVIMENTI
                    NTSZOOM.ZoomStrIn("ZOOMTABMPOR", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                Case "TESTMAG.TM_CODRSTA", "TESTPRB.TM_CODRSTA" 'PER LA RAGIONE DI STATISTICA
                    NTSZOOM.ZoomStrIn("ZOOMTABRSTA", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                Case "TESTMAG.TM_TIPOBF", "TESTORD.TD_TIPOBF", "TESTPRB.TM_TIPOBF"
                    NTSZOOM.ZoomStrIn("ZOOMTABTPBF", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                Case "TESTOFF.TD_CODLEAD", "LEADS.LE_CODLEAD"
                    ' This is the last fixed zoom. Any name not matched by the lists above falls
                    ' through to the generic dialog.
                    NTSZOOM.ZoomStrIn("ZOOMLEADS", DittaCorrente, oPatb)
                    If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then setPz_Vals(i)

                Case Else
                    ' The dialog learns which table and field to offer only through these two
                    ' properties, so they must be set before InitEntity and ShowDialog.
                    oCleIstp.strHlvlTabella = strTabella
                    oCleIstp.strHlvlCampo = strCampo

                    ' oCldp is a new, empty CLE__CLDP created for this call and is used only
                    ' here.
                    hlvl.Init(oMenu, oCldp, DittaCorrente, Nothing)
                    ' Init must come before InitEntity, and both before ShowDialog, so that the
                    ' form has its menu, data-access object, company and entity before it opens.
                    hlvl.InitEntity(oCleIstp)
                    ' ShowDialog blocks until the user closes the form. Only after it returns is
                    ' strHlvlValore read back from oCleIstp.
                    hlvl.ShowDialog()
                    ' The dialog hands back its choice through oCleIstp instead of a return value,
                    ' which ties this read to the same oCleIstp passed to InitEntity.
                    rit = oCleIstp.strHlvlValore

                    ' Unlike the zoom branches, there is no comparison with getPz_Vals(i) here.
                    ' Any non-empty result is saved, even one equal to the current value.
                    If rit <> "" Then
                        ' The value is stored with the index i and the form code currently in
                        ' edPz_Codform, so the saved value follows whatever code that editor holds
                        ' when the dialog closes.
                        oCleIstp.SalvaValoreS(i, edPz_Codform.Text, rit)
                    End If

            End Select

        Catch ex As Exception
            ' The exception is passed with this form and the application's error info and log file
            ' to the shared handler. It is not rethrown, so the caller sees the method end
            ' normally.
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            ' hlvl stays Nothing if NTSNewFormModal itself threw, which is why it is checked
            ' before Dispose.
            If Not hlvl Is Nothing Then hlvl.Dispose()
            ' Clearing the reference after disposal keeps the disposed form from being reached
            ' through this variable.
            hlvl = Nothing
        End Try


    End Sub

#End Region
End Class
