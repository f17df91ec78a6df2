' Configures the form's toolbar and parameter fields in one pass, between two
' InitControlsBeginEndInit calls that bracket the whole setup. The toolbar buttons first get image
' paths built from oApp.ChildImageDir, and then the toolbar gets its tooltips. Every lookup field
' is then bound through NTSSetParamTabe to oMenu, a label obtained from oApp.Tr and a numeric code
' that fields of the same group share. Selected fields then get NTSForzaVisZoom switched on, and a
' script hook named InitControls runs last. An exception in the main sequence skips the remaining
' steps and goes to GestError, after which the closing bracket call still runs.
Imports SytaVan.CLN__STD
Imports System.Windows.Forms

Partial Public Class FRMVEPEVE
    Inherits SytaVan.FRM__CHIL

#Region " Codice generato dalla Gestione delle Form "
    ''' <summary>
    ''' Overridable, so a derived form can replace the whole sequence. It needs tlbMain, the toolbar
    ''' buttons, the edTb_, cbTb_ and ckTb_ controls, oApp and oMenu to exist already, because each
    ''' is dereferenced without a null check. A missing one raises an exception that ends the setup
    ''' through the outer Catch.
    ''' </summary>
    Public Overridable Sub InitControls()

        ' Opened with False here and closed with True at the end. Both calls sit outside the Try,
        ' so the closing call is reached whether the setup finishes or the Catch handles a
        ' failure.
        InitControlsBeginEndInit(Me, False)

        ' The outer guard covers everything from the tooltips down to the script hook.
        Try
            ' This guard is kept separate, so a failure while assigning image paths skips only the
            ' remaining glyph assignments and not the tooltip and field setup that follow. The
            ' exception is discarded without being logged.
            Try
                ' Each path is the image directory plus a backslash and a file name; for example,
                ' a directory of Images gives Images\save.gif. The directory is used as given, so
                ' one that already ends in a backslash yields a doubled separator.
                Me.tlbSalva.GlyphPath = Me.oApp.ChildImageDir & "\save.gif"
                Me.tlbRipristina.GlyphPath = Me.oApp.ChildImageDir & "\restore.gif"
                Me.tlbZoom.GlyphPath = Me.oApp.ChildImageDir & "\zoom.gif"
                Me.tlbStrumenti.GlyphPath = Me.oApp.ChildImageDir & "\options.gif"
                Me.tlbGuida.GlyphPath = Me.oApp.ChildImageDir & "\help.gif"
                Me.tlbEsci.GlyphPath = Me.oApp.ChildImageDir & "\exit.gif"
            Catch ex As System.Exception
            End Try

            ' Runs after the glyph assignments and outside the inner guard, so a failure here goes
            ' to the outer Catch and stops all field setup below.
            Me.tlbMain.NTSSetToolTip()

            ' Each lookup field gets oMenu, the text returned by oApp.Tr for a numeric id and a
            ' default label, and a group code. The seven causale fields here all share code 86,
            ' the same code used later for the R.F. and autotrasportatore causali.
            Me.edTb_cauemft.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023345138566, "Causale emissione Fatture"), 86)
            Me.edTb_cauemfs.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023345294739, "Causale emissione Fatture sospensione"), 86)
            Me.edTb_caunoac.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023345450912, "Causale Note di accredito"), 86)
            Me.edTb_caunoaf.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023345607085, "Causale Note di accredito sospensione"), 86)
            Me.edTb_cauinc.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023345763258, "Causale Incasso"), 86)
            Me.edTb_caucorr.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023345919431, "Causale emissione Corrispettivi"), 86)
            Me.edTb_caustom.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023346075604, "Causale storno Omaggi"), 86)
            ' The Iva code fields use code 110 instead of the causale code.
            Me.edTb_iva15.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023346231777, "Codice Iva escluso articolo 15"), 110)
            Me.edTb_ivainc.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023346387950, "Codice Iva spese incasso"), 110)
            Me.edTb_ivainc2.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 129636658842314453, "Codice Iva spese incasso 2"), 110)
            Me.edTb_ivainc3.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 129636658856796875, "Codice Iva spese incasso 3"), 110)
            ' These two end-date fields go through NTSSetParam with False as the last argument
            ' rather than a group code, and they are set up in the order 3, then 2.
            Me.edTb_datfinivainc3.NTSSetParam(Me.oMenu, Me.oApp.Tr(Me, 129636659026552734, "Data fine validità Codice Iva spese incasso 3"), False)
            Me.edTb_datfinivainc2.NTSSetParam(Me.oMenu, Me.oApp.Tr(Me, 129636659253115234, "Data fine validità Codice Iva spese incasso 2"), False)

            ' Set up on its own with code 86 like the other causali, but it is not among the
            ' fields given NTSForzaVisZoom below.
            Me.edTb_caustib.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 129205481170039063, "Causale storno incassi su DDT emessi"), 86)


            ' The conto contropartita fields use code 6, except edTb_conclpriv, which uses 4.
            Me.edTb_concas.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023346544123, "Conto contropartita Cassa"), 6)
            Me.edTb_conabat.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023346700296, "Conto contropartita Abbuoni attivi"), 6)
            Me.edTb_conabpa.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023346856469, "Conto contropartita Abbuoni passivi"), 6)
            Me.edTb_conomag.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023347012642, "Conto contropartita Omaggi (costo)"), 6)
            Me.edTb_conribo.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023347168815, "Conto contropartita Ricavi da bolli"), 6)
            Me.edTb_conriin.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023347324988, "Conto contropartita Ricavi spese incasso"), 6)
            Me.edTb_conriac.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023347481161, "Conto contropartita Ricavi spese accessorie"), 6)
            Me.edTb_concauz.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023347637334, "Conto contropartita Cauzioni vuoti"), 6)
            Me.edTb_conclpriv.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023347793507, "Codice conto Cliente privato"), 4)
            Me.edTb_contimba.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023347949680, "Conto contropartita Spese imballi"), 6)
            ' Each header field uses its own code: 283 for the tipo bolla/fattura field, then 127,
            ' 200, 87 and 193. Code 87 is shared with the transport causale below.
            Me.edTb_vtipobf.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023348105853, "Tipo bolla/fattura generico per testata bolla"), 283)
            Me.edTb_vcontro.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023348262026, "Codice contropartita testata bolla"), 127)
            Me.edTb_vmagazz.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023348418199, "Codice magazzino testata bolla"), 200)
            Me.edTb_vcaumag.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023348574372, "Codice causale magazzino testata bolla"), 87)
            Me.edTb_vlistin.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023348730545, "Listini testata bolla"), 193)
            Me.edTb_vcautra.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023348886718, "Codice causale trasporto piede bolla"), 87)
            ' The combo box takes only the label, with no oMenu argument.
            Me.cbTb_vacurad.NTSSetParam(Me.oApp.Tr(Me, 128230023349042891, "Trasporto a cura del (piede bolla)"))
            ' Each check box receives the label followed by the string pair S and N, in that
            ' order. Any code that reads or writes these settings has to use the same two strings.
            Me.ckTb_vscorpo.NTSSetParam(Me.oMenu, Me.oApp.Tr(Me, 128230023349199064, "Scorporo in testata bolla"), "S", "N")
            Me.ckTb_vdatora.NTSSetParam(Me.oMenu, Me.oApp.Tr(Me, 128230023349355237, "Proposta data/ora inizio trasporto"), "S", "N")
            ' The return-document types reuse code 283, as do the twelve edTb_tipobfrk fields
            ' further down.
            Me.edTb_tpbfrescli.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023349511410, "Tipo bolla/fattura resi clienti"), 283)
            Me.edTb_tpbfresfor.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023349667583, "Tipo bolla/fattura resi fornitori"), 283)
            ' The R.F. sottoconto fields go back to code 6, like the earlier conto fields.
            Me.edTb_concrrfc.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023349823756, "Sottoconto crediti da R.F. non incassata (cessioni)"), 6)
            Me.edTb_concrrfp.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023349979929, "Sottoconto crediti da R.F. non incassata (prestazioni)"), 6)
            Me.edTb_conivrfp.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023350136102, "Sottoconto Iva da R.F. non incassata (prestazioni)"), 6)
            Me.edTb_caurfincc.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023350292275, "Causale R.F. totale incassata (cessioni)"), 86)
            Me.edTb_caurfparc.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023350448448, "Causale R.F. parzialmente incassata (cessioni)"), 86)
            Me.edTb_caurfnonc.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023350604621, "Causale R.F. non incassata (cessioni)"), 86)
            Me.edTb_caurfriec.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023350760794, "Causale R.F. riemissione (cessioni)"), 86)
            Me.edTb_caurfincp.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023350916967, "Causale R.F. totale incassata (prestazioni)"), 86)
            Me.edTb_caurfparp.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023351073140, "Causale R.F. parzialmente incassata (prestazioni)"), 86)
            Me.edTb_caurfnonp.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023351229313, "Causale R.F. non incassata (prestazioni)"), 86)
            Me.edTb_caurfriep.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023351385486, "Causale R.F. riemissione (prestazioni)"), 86)
            Me.edTb_cauemftat.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023351541659, "Causale emissione fattura autotrasportatore"), 86)
            Me.edTb_caunoacat.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023351697832, "Causale emissione nota di accredito autotrasportatore"), 86)
            ' The contr fields all use code 128, which differs from the code 6 of the earlier
            ' conto fields with similar labels.
            Me.edTb_contrcas.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023351854005, "Contropartita Cassa"), 128)
            Me.edTb_contrabat.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023352010178, "Contropartita Abbuoni attivi"), 128)
            Me.edTb_contrabpa.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023352166351, "Contropartita Abbuoni passivi"), 128)
            Me.edTb_contromag.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023352322524, "Contropartita Omaggi (costo)"), 128)
            Me.edTb_contrribo.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023352478697, "Contropartita Ricavi da bolli"), 128)
            Me.edTb_contrriin.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023352634870, "Contropartita Ricavi spese incasso"), 128)
            Me.edTb_contrriac.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023352791043, "Contropartita Ricavi spese accessorie"), 128)
            Me.edTb_contrcrrfc.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023352947216, "Contropartita sottoconto crediti R.F. non incassata (cessioni)"), 128)
            Me.edTb_contrcrrfp.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023353103389, "Contropartita sottoconto crediti R.F. non incassata (prestazioni)"), 128)
            Me.edTb_contrivrfp.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023353259562, "Contropartita sottoconto Iva da R.F. non incassata"), 128)
            Me.edTb_contrcauz.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023353415735, "Contropartita cauzioni vuoti"), 128)
            Me.edTb_contrimba.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 128230023353571908, "Codice spese imballi"), 128)
            Me.edTb_tipobfrka.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 130185179233815298, "Tipo bolla/fattura per FATTURE IMMEDIATE EMESSE"), 283)
            Me.edTb_tipobfrkb.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 130185179898752658, "Tipo bolla/fattura per DDT EMESSI"), 283)
            Me.edTb_tipobfrkc.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 130185180135817282, "Tipo bolla/fattura per CORRISPETTIVI EMESSI"), 283)
            Me.edTb_tipobfrke.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 130185180509437412, "Tipo bolla/fattura per NOTE ADDEBITO EMESSE"), 283)
            Me.edTb_tipobfrkf.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 130185180792733166, "Tipo bolla/fattura per RICEVUTE FISCALI EMESSE"), 283)
            Me.edTb_tipobfrki.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 130185181204160480, "Tipo bolla/fattura per RIEM. RICEVUTE FISCALI EMESSE"), 283)
            Me.edTb_tipobfrkn.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 130185181664184032, "Tipo bolla/fattura per NOTE ACCRED EMESSE"), 283)
            Me.edTb_tipobfrks.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 130185181921697216, "Tipo bolla/fattura per FATTURE/RIC FISC EMESSE"), 283)
            Me.edTb_tipobfrkr.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 130185182226087800, "Tipo bolla/fattura per IMPEGNI CLIENTI/IMP CLIENTI APERTI"), 283)
            Me.edTb_tipobfrkx.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 130185182610638738, "Tipo bolla/fattura per IMPEGNI DI TRASFERIMENTO"), 283)
            Me.edTb_tipobfrkq.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 130185182882840174, "Tipo bolla/fattura per PREVENTIVI"), 283)
            Me.edTb_tipobfrko.NTSSetParamTabe(Me.oMenu, Me.oApp.Tr(Me, 130185183242545270, "Tipo bolla/fattura per IMPEGNI DI COMMESSA"), 283)


            ' NTSForzaVisZoom is switched on control by control. edTb_ivainc2, edTb_ivainc3,
            ' edTb_caustib and edTb_vlistin are configured above but not set here, and neither are
            ' the two date fields, the combo box or the check boxes, so each of those keeps its
            ' own value.
            Me.edTb_cauemft.NTSForzaVisZoom = True
            Me.edTb_cauemfs.NTSForzaVisZoom = True
            Me.edTb_caunoac.NTSForzaVisZoom = True
            Me.edTb_caunoaf.NTSForzaVisZoom = True
            Me.edTb_cauinc.NTSForzaVisZoom = True
            Me.edTb_caucorr.NTSForzaVisZoom = True
            Me.edTb_caustom.NTSForzaVisZoom = True
            Me.edTb_iva15.NTSForzaVisZoom = True
            Me.edTb_ivainc.NTSForzaVisZoom = True
            Me.edTb_concas.NTSForzaVisZoom = True
            Me.edTb_conabat.NTSForzaVisZoom = True
            Me.edTb_conabpa.NTSForzaVisZoom = True
            Me.edTb_conomag.NTSForzaVisZoom = True
            Me.edTb_conribo.NTSForzaVisZoom = True
            Me.edTb_conriin.NTSForzaVisZoom = True
            Me.edTb_conriac.NTSForzaVisZoom = True
            Me.edTb_concauz.NTSForzaVisZoom = True
            Me.edTb_conclpriv.NTSForzaVisZoom = True
            Me.edTb_contimba.NTSForzaVisZoom = True
            ' The header fields follow in their setup order, skipping edTb_vlistin.
            Me.edTb_vtipobf.NTSForzaVisZoom = True
            Me.edTb_vcontro.NTSForzaVisZoom = True
            Me.edTb_vmagazz.NTSForzaVisZoom = True
            Me.edTb_vcaumag.NTSForzaVisZoom = True
            Me.edTb_vcautra.NTSForzaVisZoom = True
            Me.edTb_tpbfrescli.NTSForzaVisZoom = True
            Me.edTb_tpbfresfor.NTSForzaVisZoom = True
            Me.edTb_concrrfc.NTSForzaVisZoom = True
            Me.edTb_concrrfp.NTSForzaVisZoom = True
            Me.edTb_conivrfp.NTSForzaVisZoom = True
            Me.edTb_caurfincc.NTSForzaVisZoom = True
            Me.edTb_caurfparc.NTSForzaVisZoom = True
            Me.edTb_caurfnonc.NTSForzaVisZoom = True
            Me.edTb_caurfriec.NTSForzaVisZoom = True
            Me.edTb_caurfincp.NTSForzaVisZoom = True
            Me.edTb_caurfparp.NTSForzaVisZoom = True
            Me.edTb_caurfnonp.NTSForzaVisZoom = True
            Me.edTb_caurfriep.NTSForzaVisZoom = True
            Me.edTb_cauemftat.NTSForzaVisZoom = True
            Me.edTb_caunoacat.NTSForzaVisZoom = True
            ' The twelve contr fields with code 128 follow in the same order as their setup above.
            Me.edTb_contrcas.NTSForzaVisZoom = True
            Me.edTb_contrabat.NTSForzaVisZoom = True
            Me.edTb_contrabpa.NTSForzaVisZoom = True
            Me.edTb_contromag.NTSForzaVisZoom = True
            Me.edTb_contrribo.NTSForzaVisZoom = True
            Me.edTb_contrriin.NTSForzaVisZoom = True
            Me.edTb_contrriac.NTSForzaVisZoom = True
            Me.edTb_contrcrrfc.NTSForzaVisZoom = True
            Me.edTb_contrcrrfp.NTSForzaVisZoom = True
            Me.edTb_contrivrfp.NTSForzaVisZoom = True
            Me.edTb_contrcauz.NTSForzaVisZoom = True
            Me.edTb_contrimba.NTSForzaVisZoom = True
            ' The twelve edTb_tipobfrk fields close the list in the same order as their setup
            ' above.
            Me.edTb_tipobfrka.NTSForzaVisZoom = True
            Me.edTb_tipobfrkb.NTSForzaVisZoom = True
            Me.edTb_tipobfrkc.NTSForzaVisZoom = True
            Me.edTb_tipobfrke.NTSForzaVisZoom = True
            Me.edTb_tipobfrkf.NTSForzaVisZoom = True
            Me.edTb_tipobfrki.NTSForzaVisZoom = True
            Me.edTb_tipobfrkn.NTSForzaVisZoom = True
            Me.edTb_tipobfrks.NTSForzaVisZoom = True
            Me.edTb_tipobfrkr.NTSForzaVisZoom = True
            Me.edTb_tipobfrkx.NTSForzaVisZoom = True
            Me.edTb_tipobfrkq.NTSForzaVisZoom = True
            Me.edTb_tipobfrko.NTSForzaVisZoom = True


            ' The script hook runs last, so it sees every control already configured. If any
            ' earlier step in this Try throws, the hook is not reached.
            Me.NTSScriptExec("InitControls", Me, Nothing)

        Catch ex As System.Exception
            ' Receives the exception, the form, an empty string, oApp.InfoError, oApp.ErrorLogFile
            ' and True. Whatever setup had not yet run when the exception occurred stays undone.
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

        ' The closing counterpart of the False call at the start, reached after success or after
        ' GestError returns.
        InitControlsBeginEndInit(Me, True)
    End Sub

#End Region


End Class
