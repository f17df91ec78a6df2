' Sets up the controls of a parameters form. It gives the toolbar buttons their images, then gives
' each numeric field a caption and a lookup number, plus a few check boxes, a combo and two date
' fields. It then turns on NTSForzaVisZoom for a chosen subset of fields and finally runs the
' form's script hook for "InitControls". All of this sits between two InitControlsBeginEndInit
' calls, one with False and one with True. Any error is reported through CLN__STD.GestError
' instead of being passed to the caller.
Imports SytaVan.CLN__STD

Partial Public Class FRMVEPEVE_F
    Inherits FRM__CHIL

    ''' <summary>
    ''' These fields are declared WithEvents, so handlers in other parts of this partial class can
    ''' attach to them with Handles clauses. InitControls sets each one up by name, so renaming a
    ''' field means changing its calls there as well.
    ''' </summary>
    Public WithEvents edTb_tipobfrkn As NTSTextBoxNum
    Public WithEvents edTb_tipobfrki As NTSTextBoxNum
    Public WithEvents edTb_tipobfrkf As NTSTextBoxNum
    Public WithEvents edTb_tipobfrke As NTSTextBoxNum
    Public WithEvents edTb_tipobfrkc As NTSTextBoxNum
    Public WithEvents edTb_tipobfrkb As NTSTextBoxNum
    Public WithEvents edTb_tipobfrka As NTSTextBoxNum
    ''' <summary>
    ''' tlbMain is the toolbar. InitControls gives its five buttons their images first and only then
    ''' sets the toolbar's tooltips.
    ''' </summary>
    Public WithEvents tlbMain As NTSBar
    Public WithEvents tlbSalva As NTSBarButtonItem
    Public WithEvents tlbRipristina As NTSBarButtonItem
    Public WithEvents tlbZoom As NTSBarButtonItem
    Public WithEvents tlbGuida As NTSBarButtonItem
    Public WithEvents tlbEsci As NTSBarButtonItem
    Public WithEvents edTb_cauemft As NTSTextBoxNum
    Public WithEvents edTb_cauemfs As NTSTextBoxNum
    Public WithEvents edTb_caunoac As NTSTextBoxNum
    Public WithEvents edTb_caunoaf As NTSTextBoxNum
    Public WithEvents edTb_cauinc As NTSTextBoxNum
    Public WithEvents edTb_caucorr As NTSTextBoxNum
    Public WithEvents edTb_caustom As NTSTextBoxNum
    Public WithEvents edTb_iva15 As NTSTextBoxNum
    Public WithEvents edTb_ivainc As NTSTextBoxNum
    Public WithEvents edTb_concas As NTSTextBoxNum
    Public WithEvents edTb_conabat As NTSTextBoxNum
    Public WithEvents edTb_conabpa As NTSTextBoxNum

    ''' <summary>
    ''' Inizializza i controlli
    ''' </summary>
    Public Overridable Sub InitControls()
        ' The False call comes before any setup and the True call comes after the outer Try. Every
        ' exception is caught there, so the closing True call still runs when a step fails
        ' partway.
        InitControlsBeginEndInit(Me, False)
        Try
            ' Any exception while assigning glyph paths is caught and ignored here, so the lookup
            ' setup below still runs. Each path is oApp.ChildImageDir followed by a fixed file
            ' name, such as the directory plus "\save.gif".
            Try
                tlbSalva.GlyphPath = oApp.ChildImageDir & "\save.gif"
                tlbRipristina.GlyphPath = oApp.ChildImageDir & "\restore.gif"
                tlbZoom.GlyphPath = oApp.ChildImageDir & "\zoom.gif"
                tlbGuida.GlyphPath = oApp.ChildImageDir & "\help.gif"
                tlbEsci.GlyphPath = oApp.ChildImageDir & "\exit.gif"
            Catch ex As Exception
            End Try
            ' This runs after the glyphs are assigned and outside the inner Try, so an exception
            ' here goes to the outer Catch and skips the rest of the setup.
            tlbMain.NTSSetToolTip()
            '**********************************************************
            edTb_cauemft.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023345138566, "Causale emissione Fatture"), 86)
            edTb_cauemfs.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023345294739, "Causale emissione Fatture sospensione"), 86)
            edTb_caunoac.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023345450912, "Causale Note di accredito"), 86)
            edTb_caunoaf.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023345607085, "Causale Note di accredito sospensione"), 86)
            edTb_cauinc.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023345763258, "Causale Incasso"), 86)
            edTb_caucorr.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023345919431, "Causale emissione Corrispettivi"), 86)
            edTb_caustom.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023346075604, "Causale storno Omaggi"), 86)
            edTb_iva15.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023346231777, "Codice Iva escluso articolo 15"), 110)
            edTb_ivainc.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023346387950, "Codice Iva spese incasso"), 110)
            ' The second and third IVA fields for spese incasso use the same number, 110, as
            ' edTb_ivainc, but each has its own translation key.
            edTb_ivainc2.NTSSetParamTabe(oMenu, oApp.Tr(Me, 129636658842314453, "Codice Iva spese incasso 2"), 110)
            edTb_ivainc3.NTSSetParamTabe(oMenu, oApp.Tr(Me, 129636658856796875, "Codice Iva spese incasso 3"), 110)
            ' The end dates use NTSSetParam with False instead of a lookup. Each date pairs
            ' with the tax code of the same suffix (ivainc2, ivainc3).
            edTb_datfinivainc3.NTSSetParam(oMenu, oApp.Tr(Me, 129636659026552734, "Data fine validità Codice Iva spese incasso 3"), False)
            edTb_datfinivainc2.NTSSetParam(oMenu, oApp.Tr(Me, 129636659253115234, "Data fine validità Codice Iva spese incasso 2"), False)
            ' This causale is placed after the date fields but still uses 86, like the other
            ' causali above.
            edTb_caustib.NTSSetParamTabe(oMenu, oApp.Tr(Me, 129205481170039063, "Causale storno incassi su DDT emessi"), 86)

            edTb_concas.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023346544123, "Conto contropartita Cassa"), 6)
            edTb_conabat.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023346700296, "Conto contropartita Abbuoni attivi"), 6)
            edTb_conabpa.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023346856469, "Conto contropartita Abbuoni passivi"), 6)
            edTb_conomag.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023347012642, "Conto contropartita Omaggi (costo)"), 6)
            edTb_conribo.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023347168815, "Conto contropartita Ricavi da bolli"), 6)
            edTb_conriin.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023347324988, "Conto contropartita Ricavi spese incasso"), 6)
            edTb_conriac.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023347481161, "Conto contropartita Ricavi spese accessorie"), 6)
            edTb_concauz.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023347637334, "Conto contropartita Cauzioni vuoti"), 6)
            ' This is the one field in the conti block that uses 4 instead of the 6 shared by its
            ' neighbours.
            edTb_conclpriv.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023347793507, "Codice conto Cliente privato"), 4)
            edTb_contimba.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023347949680, "Conto contropartita Spese imballi"), 6)

            ' In the testata/piede bolla block each field has its own number, except vcaumag and
            ' vcautra, which both use 87. vtipobf uses 283, the same number as the tipobfrk fields
            ' further down.
            edTb_vtipobf.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023348105853, "Tipo bolla/fattura testata bolla"), 283)
            edTb_vcontro.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023348262026, "Codice contropartita testata bolla"), 127)
            edTb_vmagazz.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023348418199, "Codice magazzino testata bolla"), 200)
            edTb_vcaumag.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023348574372, "Codice causale magazzino testata bolla"), 87)
            edTb_vlistin.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023348730545, "Listini testata bolla"), 193)
            edTb_vcautra.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023348886718, "Codice causale trasporto piede bolla"), 87)
            ' The combo receives only a caption, without oMenu. The two check boxes below receive
            ' oMenu, a caption and the same "S"/"N" pair.
            cbTb_vacurad.NTSSetParam(oApp.Tr(Me, 128230023349042891, "Trasporto a cura del (piede bolla)"))
            ckTb_vscorpo.NTSSetParam(oMenu, oApp.Tr(Me, 128230023349199064, "Scorporo in testata bolla"), "S", "N")
            ckTb_vdatora.NTSSetParam(oMenu, oApp.Tr(Me, 128230023349355237, "Proposta data/ora inizio trasporto"), "S", "N")
            '***************************************************************************************************
            edTb_concrrfc.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023349823756, "Sottoconto crediti da R.F. non incassata (cessioni)"), 6)
            edTb_concrrfp.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023349979929, "Sottoconto crediti da R.F. non incassata (prestazioni)"), 6)
            edTb_conivrfp.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023350136102, "Sottoconto Iva da R.F. non incassata (prestazioni)"), 6)
            edTb_caurfincc.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023350292275, "Causale R.F. totale incassata (cessioni)"), 86)
            edTb_caurfparc.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023350448448, "Causale R.F. parzialmente incassata (cessioni)"), 86)
            edTb_caurfnonc.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023350604621, "Causale R.F. non incassata (cessioni)"), 86)
            edTb_caurfriec.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023350760794, "Causale R.F. riemissione (cessioni)"), 86)
            edTb_caurfincp.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023350916967, "Causale R.F. totale incassata (prestazioni)"), 86)
            edTb_caurfparp.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023351073140, "Causale R.F. parzialmente incassata (prestazioni)"), 86)
            edTb_caurfnonp.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023351229313, "Causale R.F. non incassata (prestazioni)"), 86)
            edTb_caurfriep.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023351385486, "Causale R.F. riemissione (prestazioni)"), 86)

            ' All ten tipobfrk fields use 283. Their letter suffixes are not in alphabetical
            ' order, so check the full list below before adding one.
            edTb_tipobfrka.NTSSetParamTabe(oMenu, oApp.Tr(Me, 130185231267136193, "Tipo bolla/fattura per FATTURE IMMEDIATE EMESSE"), 283)
            edTb_tipobfrkb.NTSSetParamTabe(oMenu, oApp.Tr(Me, 130185231302449371, "Tipo bolla/fattura per DDT EMESSI"), 283)
            edTb_tipobfrkc.NTSSetParamTabe(oMenu, oApp.Tr(Me, 130185231325887321, "Tipo bolla/fattura per CORRISPETTIVI EMESSI"), 283)
            edTb_tipobfrke.NTSSetParamTabe(oMenu, oApp.Tr(Me, 130185231350419042, "Tipo bolla/fattura per NOTE ADDEBITO EMESSE"), 283)
            edTb_tipobfrkf.NTSSetParamTabe(oMenu, oApp.Tr(Me, 130185231369638161, "Tipo bolla/fattura per RICEVUTE FISCALI EMESSE"), 283)
            edTb_tipobfrki.NTSSetParamTabe(oMenu, oApp.Tr(Me, 130185231391044822, "Tipo bolla/fattura per RIEM. RICEVUTE FISCALI EMESSE"), 283)
            edTb_tipobfrkn.NTSSetParamTabe(oMenu, oApp.Tr(Me, 130185231411357712, "Tipo bolla/fattura per NOTE ACCRED EMESSE"), 283)
            edTb_tipobfrks.NTSSetParamTabe(oMenu, oApp.Tr(Me, 130185231436201939, "Tipo bolla/fattura per FATTURE/RIC FISC EMESSE"), 283)
            edTb_tipobfrkr.NTSSetParamTabe(oMenu, oApp.Tr(Me, 130185231457764853, "Tipo bolla/fattura per IMPEGNI CLIENTI/IMP CLIENTI APERTI"), 283)
            edTb_tipobfrkq.NTSSetParamTabe(oMenu, oApp.Tr(Me, 130185231497921874, "Tipo bolla/fattura per PREVENTIVI"), 283)

            '***************************************************************************************************
            '***************************************************************************************************
            edTb_cauemft.NTSForzaVisZoom = True
            edTb_cauemfs.NTSForzaVisZoom = True
            edTb_caunoac.NTSForzaVisZoom = True
            edTb_caunoaf.NTSForzaVisZoom = True
            edTb_cauinc.NTSForzaVisZoom = True
            edTb_caucorr.NTSForzaVisZoom = True
            edTb_caustom.NTSForzaVisZoom = True
            edTb_iva15.NTSForzaVisZoom = True
            edTb_ivainc.NTSForzaVisZoom = True
            edTb_concas.NTSForzaVisZoom = True
            edTb_conabat.NTSForzaVisZoom = True
            edTb_conabpa.NTSForzaVisZoom = True
            edTb_conomag.NTSForzaVisZoom = True
            edTb_conribo.NTSForzaVisZoom = True
            edTb_conriin.NTSForzaVisZoom = True
            edTb_conriac.NTSForzaVisZoom = True
            edTb_concauz.NTSForzaVisZoom = True
            edTb_conclpriv.NTSForzaVisZoom = True
            edTb_contimba.NTSForzaVisZoom = True
            edTb_vtipobf.NTSForzaVisZoom = True
            edTb_vcontro.NTSForzaVisZoom = True
            edTb_vmagazz.NTSForzaVisZoom = True
            edTb_vcaumag.NTSForzaVisZoom = True
            edTb_vcautra.NTSForzaVisZoom = True

            ' Every R.F. field configured above, all eleven, is switched on here too. Keep the two
            ' lists in step.
            edTb_concrrfc.NTSForzaVisZoom = True
            edTb_concrrfp.NTSForzaVisZoom = True
            edTb_conivrfp.NTSForzaVisZoom = True
            edTb_caurfincc.NTSForzaVisZoom = True
            edTb_caurfparc.NTSForzaVisZoom = True
            edTb_caurfnonc.NTSForzaVisZoom = True
            edTb_caurfriec.NTSForzaVisZoom = True
            edTb_caurfincp.NTSForzaVisZoom = True
            edTb_caurfparp.NTSForzaVisZoom = True
            edTb_caurfnonp.NTSForzaVisZoom = True
            edTb_caurfriep.NTSForzaVisZoom = True

            ' These are the same ten tipobfrk fields configured with 283 above, switched on in the
            ' same order.
            edTb_tipobfrka.NTSForzaVisZoom = True
            edTb_tipobfrkb.NTSForzaVisZoom = True
            edTb_tipobfrkc.NTSForzaVisZoom = True
            edTb_tipobfrke.NTSForzaVisZoom = True
            edTb_tipobfrkf.NTSForzaVisZoom = True
            edTb_tipobfrki.NTSForzaVisZoom = True
            edTb_tipobfrkn.NTSForzaVisZoom = True
            edTb_tipobfrks.NTSForzaVisZoom = True
            edTb_tipobfrkr.NTSForzaVisZoom = True
            edTb_tipobfrkq.NTSForzaVisZoom = True
            '***************************************************************************************************
            Me.NTSScriptExec("InitControls", Me, Nothing)

        Catch ex As Exception
            ' Any exception from the setup is passed to GestError along with the form,
            ' oApp.InfoError and oApp.ErrorLogFile. Execution then carries on to the closing
            ' InitControlsBeginEndInit call.
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
        ' The closing call with True matches the opening call with False. Because it sits outside
        ' the Try, it runs both after a normal finish and after an error handled above.
        InitControlsBeginEndInit(Me, True)
    End Sub

End Class
