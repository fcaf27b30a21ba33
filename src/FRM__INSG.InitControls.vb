#Region "Imports"
Imports SytaVan.CLN__STD
Imports System.Windows.Forms
#End Region

Partial Public Class FRM__INSG
    Inherits FRM__CHIL

    'InitControls
    Public Overridable Sub InitControls()
        ' Sets captions, value pairs and ranges for every field, fills the discount combos, then
        ' runs the customization script. It is Overridable, so a derived form that overrides it
        ' takes over all of this setup. The False/True pair of InitControlsBeginEndInit calls
        ' brackets the whole body, so add new setup between them.
        Me.InitControlsBeginEndInit(Me, False)
        ' The outer Try spans everything from the tooltip call through the script call. The glyph
        ' block is nested inside it with its own handler, so exceptions from the four glyph
        ' assignments never reach the outer Catch or GestError.
        Try
            ' This inner Catch is empty, so a failed glyph assignment produces no message and no
            ' log entry. Any buttons after the failing line simply have no GlyphPath set by this
            ' method.
            Try
                ' The glyphs have their own Try with an empty Catch. If one path fails, the glyph
                ' paths after it are skipped, but the rest of the setup still runs.
                Me.tlbSalva.GlyphPath = oApp.ChildImageDir & "\save.gif"
                ' Each path is ChildImageDir with a backslash and a file name appended by plain
                ' concatenation. A ChildImageDir of C:\Img gives C:\Img\restore.gif, while one
                ' that already ends in a backslash gives a doubled separator.
                Me.tlbRipristina.GlyphPath = oApp.ChildImageDir & "\restore.gif"
                ' help.gif follows restore.gif, so a failure on tlbSalva or tlbRipristina also
                ' leaves tlbGuida and tlbEsci without their paths.
                Me.tlbGuida.GlyphPath = oApp.ChildImageDir & "\help.gif"
                ' tlbEsci is the WithEvents field declared in this class. Because it comes last in
                ' the block, it is skipped whenever any of the three assignments above throws.
                Me.tlbEsci.GlyphPath = oApp.ChildImageDir & "\exit.gif"
            Catch exc As Exception
            End Try
            ' This sits outside the glyph Try, so it runs whether or not every glyph path was set.
            Me.tlbMain.SOLNONEXSetToolTip()

            ' Every module checkbox gets the pair "S" / "N". Keep new module checkboxes on the
            ' same pair unless the field stores other values.
            Me.ckTb_mod2_15.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548687956831, "(a disposizione - 2)"), "S", "N")
            ' The checkbox and numeric calls pass Me.oMenu, and the translated captions use
            ' oApp.Tr. Init assigns both of these from its Menu argument, so InitControls depends
            ' on Init having run first. With oApp still Nothing, the first oApp.Tr call on a
            ' caption line throws, and the outer Catch ends the setup there.
            Me.ckTb_mod2_14.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548688113083, "(a disposizione - 1)"), "S", "N")
            Me.ckTb_mod2_13.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548688269335, "Sistema Qualità"), "S", "N")
            Me.ckTb_mod2_12.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548688425587, "Configuratore di prodotto"), "S", "N")
            Me.ckTb_mod2_11.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548688581839, "RSM"), "S", "N")
            Me.ckTb_mod2_10.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548688738091, "(a disposizione - 5)"), "S", "N")
            Me.ckTb_mod2_9.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548688894343, "Tesoreria"), "S", "N")
            Me.ckTb_mod2_8.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548689050595, "(a disposizione - 4)"), "S", "N")
            Me.ckTb_mod2_7.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548689206847, "(a disposizione - 3)"), "S", "N")
            Me.ckTb_mod2_6.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548689363099, "Ritenute Acconto"), "S", "N")
            Me.ckTb_mod2_5.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128783055625150021, "Generaz. PDF da documenti"), "S", "N")
            Me.ckTb_mod2_4.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548689519351, "Intrastat"), "S", "N")
            Me.ckTb_mod2_3.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548689675603, "Project management"), "S", "N")
            Me.ckTb_mod2_2.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548689831855, "Tentata vendita"), "S", "N")
            ' mod2_1 closes the mod2 group. Like the other fifteen-member groups, it is listed
            ' from the highest suffix down to 1, which makes a gap or duplicate in the sequence
            ' easy to spot when adding rows.
            Me.ckTb_mod2_1.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548689988107, "Richiesta d'acquisto"), "S", "N")

            ' The ckTb_mod group comes after mod2, and the next groups run mod4 and then mod3.
            ' Code order therefore does not follow the numeric part of the names, so search by
            ' control name rather than by position when editing a caption.
            Me.ckTb_mod_15.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548690144359, "Import/Export dati"), "S", "N")
            Me.ckTb_mod_14.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548690300611, "Produzione"), "S", "N")
            Me.ckTb_mod_13.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548690456863, "Customer Service"), "S", "N")
            Me.ckTb_mod_12.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548690613115, "Conai"), "S", "N")
            Me.ckTb_mod_11.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548690769367, "Source Extender"), "S", "N")
            Me.ckTb_mod_10.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128783055777640261, "Verticale 1"), "S", "N")
            Me.ckTb_mod_9.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548690925619, "Cespiti"), "S", "N")
            Me.ckTb_mod_8.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548691081871, "Contabilità Analitica"), "S", "N")
            Me.ckTb_mod_7.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548691238123, "Distinta Base"), "S", "N")
            Me.ckTb_mod_6.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548691394375, "Magazzino"), "S", "N")
            Me.ckTb_mod_5.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548691550627, "Statistiche"), "S", "N")
            Me.ckTb_mod_4.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548691706879, "Provvigioni"), "S", "N")
            Me.ckTb_mod_3.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548691863131, "Vendite"), "S", "N")
            Me.ckTb_mod_2.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548692019383, "Ordini"), "S", "N")
            ' Like every module checkbox here, mod_1 stores "S" when checked and "N" when not. In
            ' this method, only ckXx_codditcsc further down uses a different unchecked value.
            Me.ckTb_mod_1.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548692175635, "Contabilità Gen/sempl."), "S", "N")

            ' The mod4 group starts at 15 and counts down. It is followed directly by the mod3
            ' group with no blank line, so the two read as one block of thirty calls.
            Me.ckTb_mod4_15.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128783055903569701, "Moduli Supplementari Partner"), "S", "N")
            Me.ckTb_mod4_14.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548692331887, "(a disposizione - 7)"), "S", "N")
            Me.ckTb_mod4_13.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548692488139, "(a disposizione - 6)"), "S", "N")
            Me.ckTb_mod4_12.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548692644391, "Data-Warehouse"), "S", "N")
            Me.ckTb_mod4_11.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548692800643, "Moduli Supplementari SOLNONEX"), "S", "N")
            ' mod4_10 is the last translated caption before the two dotted placeholders on mod4_9
            ' and mod4_8.
            Me.ckTb_mod4_10.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548692956895, "BUSNET Frame"), "S", "N")
            ' This dotted caption is a plain literal rather than going through oApp.Tr, so it is
            ' shown as written for every language.
            Me.ckTb_mod4_9.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            ' This uses the same plain dotted literal as mod4_9, so this row is also shown
            ' untranslated.
            Me.ckTb_mod4_8.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            ' Translated captions resume with mod4_7 and continue through mod4_1.
            Me.ckTb_mod4_7.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548693425651, "Produzione Taglie colori"), "S", "N")
            Me.ckTb_mod4_6.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548693581903, "Elenchi Iva Cli-for"), "S", "N")
            Me.ckTb_mod4_5.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128783056039342261, "Commesse light"), "S", "N")
            Me.ckTb_mod4_4.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548693738155, "Non Solo Shop"), "S", "N")
            Me.ckTb_mod4_3.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548693894407, "International"), "S", "N")
            Me.ckTb_mod4_2.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548694050659, "Verticale 2"), "S", "N")
            ' mod4_1 ends the mod4 group. The next call starts mod3 at 15 with no separator line.
            Me.ckTb_mod4_1.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548694206911, "Logistica Extended"), "S", "N")
            Me.ckTb_mod3_15.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548694363163, "F24 BUSINESS"), "S", "N")
            Me.ckTb_mod3_14.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548694519415, "Contab. professionisti"), "S", "N")
            Me.ckTb_mod3_13.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548694675667, "Magazzino EASY"), "S", "N")
            Me.ckTb_mod3_12.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548694831919, "Ordini EASY"), "S", "N")
            Me.ckTb_mod3_11.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548694988171, "Contabilità generale EASY"), "S", "N")
            Me.ckTb_mod3_10.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128783056132461301, "Anagrafiche Generali"), "S", "N")
            Me.ckTb_mod3_9.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548695144423, "Telematico Oper. Rilevanti Iva"), "S", "N")
            Me.ckTb_mod3_8.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548695300675, "Parcellazione"), "S", "N")
            Me.ckTb_mod3_7.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548695456927, "Picking"), "S", "N")
            Me.ckTb_mod3_6.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548695613179, "CRM"), "S", "N")
            Me.ckTb_mod3_5.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548695769431, "Black List"), "S", "N")
            Me.ckTb_mod3_4.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548695925683, "Bilancio UE e nota integr."), "S", "N")
            Me.ckTb_mod3_3.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548696081935, "Taglie e colori"), "S", "N")
            Me.ckTb_mod3_2.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548696238187, "Retail"), "S", "N")
            ' mod3_1 is the last module checkbox before the numeric fields. From here on, the
            ' numeric form of SetParam takes extra arguments: a "0" string, a width, a lower bound
            ' and an upper bound.
            Me.ckTb_mod3_1.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548696394439, "Configuratore su distinta neutra"), "S", "N")
            ' The width argument matches the digits of the upper bound: 2099 has 4 digits and
            ' 999999999 has 9. Change both together.
            Me.edTb_anno770.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548696550691, "Anno corrente dichiarazioni sostituti d'imposta"), "0", 4, 0, 2099)
            ' Both year fields share width 4 and the range 0 to 2099. So 0 counts as in range and
            ' 2100 does not, and the two calls should be kept in step if the upper year changes.
            Me.edTb_annodich.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548696706943, "Anno corrente dichiarazioni redditi"), "0", 4, 0, 2099)
            ' The currency combo gets only a caption, with no menu, value pair or range. This is
            ' the same short form the discount combos use further down, and its list is not filled
            ' anywhere in this method.
            Me.cbTb_opz_1.SOLNONEXSetParam(oApp.Tr(Me, 128302548696863195, "Valuta Azienda"))
            ' The four destination fields below all take width 9 and bounds 0 to 999999999. So
            ' zero is within range, while 1000000000, with ten digits, is above it.
            Me.edTb_destcorr.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548697019447, "Luogo esercizio attività all'estero"), "0", 9, 0, 999999999)
            Me.edTb_destresan.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548697175699, "Residenza / Sede legale estera"), "0", 9, 0, 999999999)
            Me.edTb_destsedel.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548697331951, "Residenza / Domicilio / Sede legale italiana"), "0", 9, 0, 999999999)
            ' domf is the last of the four fields with this range. A change to either bound should
            ' be repeated on all four so they keep accepting the same values.
            Me.edTb_destdomf.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548697488203, "Domicilio Fiscale"), "0", 9, 0, 999999999)
            ' Unlike the module checkboxes, the second value here is a blank, not "N". Anything
            ' reading this field must expect " ".
            Me.ckXx_codditcsc.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548697644455, "Crea automaticamente contropartite generiche"), "S", " ")

            ' The modsup group has 30 members rather than 15 and is also listed from 30 down to 1.
            ' Translated captions are mixed with untranslated placeholders.
            Me.ckTb_modsup_30.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 130275942900378649, "Friendly"), "S", "N")
            Me.ckTb_modsup_29.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 130258904594081662, "Smart Business Framework"), "S", "N")
            Me.ckTb_modsup_28.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 130403892896136881, "Crystal Reports 64bit server"), "S", "N")
            ' modsup_27 to modsup_24 use dotted plain literals, untranslated like ckTb_mod4_9 and
            ' ckTb_mod4_8.
            Me.ckTb_modsup_27.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsup_26.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsup_25.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsup_24.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            ' This caption is a plain literal and does not go through oApp.Tr.
            Me.ckTb_modsup_23.SOLNONEXSetParam(Me.oMenu, "Collegamento a sistema e-Commerce", "S", "N")

            ' Translated captions resume here. modsup_22 to modsup_20 each pass their own Tr key
            ' with an Italian default text.
            Me.ckTb_modsup_22.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 130275943071526539, "Dichiarazione di intenti"), "S", "N")
            Me.ckTb_modsup_21.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 130275943071526531, "Pec-mail"), "S", "N")
            Me.ckTb_modsup_20.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 130204259819415191, "Analisi Fattibilità Impegni"), "S", "N")
            ' modsup_19 to modsup_17 are again untranslated dotted literals.
            Me.ckTb_modsup_19.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsup_18.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsup_17.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")


            ' modsup_16 down to modsup_7 all go through oApp.Tr, and modsup_6 follows after a
            ' blank line in the same form.
            Me.ckTb_modsup_16.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 129611584369522712, "Incassi e pagamenti differiri"), "S", "N")
            Me.ckTb_modsup_15.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 129611584543621194, "Gestione punti vendita recovery"), "S", "N")
            Me.ckTb_modsup_14.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 129611584673225780, "Gestione punti vendita extended"), "S", "N")
            Me.ckTb_modsup_13.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 129470975978236255, "Gestione punti vendita (nuovo retail)"), "S", "N")
            Me.ckTb_modsup_12.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 129470975964798583, "Tesorerira extended"), "S", "N")
            Me.ckTb_modsup_11.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 129470975990736415, "Tesoreria e flussi finaziari"), "S", "N")
            Me.ckTb_modsup_10.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 129470975997455251, "Desktop Consolle"), "S", "N")
            Me.ckTb_modsup_9.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 129470976008861647, "Budget e controllo di gestione"), "S", "N")
            Me.ckTb_modsup_8.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 129470976036361999, "Contabilità Analitica DC"), "S", "N")
            Me.ckTb_modsup_7.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 129470974677438355, "Datawarehouse extend"), "S", "N")

            ' modsup_6 is the last translated caption before the dotted pair on modsup_5 and
            ' modsup_4.
            Me.ckTb_modsup_6.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548702175763, "E-mail integrata"), "S", "N")
            ' These dotted placeholders go through oApp.Tr, unlike the other dotted captions, so a
            ' translation table can replace them.
            Me.ckTb_modsup_5.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548702332015, "......................................"), "S", "N")
            ' As with modsup_5, the dotted text is the default passed to oApp.Tr under its own
            ' key, so this caption can be translated independently of modsup_5.
            Me.ckTb_modsup_4.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548702488267, "......................................"), "S", "N")
            Me.ckTb_modsup_3.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548702644519, "Logistica su palmari"), "S", "N")
            Me.ckTb_modsup_2.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548702800771, "Controllo ric. merce su palmare"), "S", "N")
            ' modsup_1 closes the modsup group. None of its 30 rows uses a value pair other than
            ' "S"/"N".
            Me.ckTb_modsup_1.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 128302548702957023, "Inventari su palmare"), "S", "N")

            ' Every modsupext row passes the same dotted literal with no oApp.Tr call, except
            ' modsupext_5, which has a plain Italian caption. All of them still store "S"/"N".
            Me.ckTb_modsupext_30.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsupext_29.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsupext_28.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsupext_27.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsupext_26.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsupext_25.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsupext_24.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsupext_23.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsupext_22.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsupext_21.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsupext_20.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsupext_19.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsupext_18.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsupext_17.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsupext_16.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsupext_15.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsupext_14.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsupext_13.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsupext_12.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsupext_11.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsupext_10.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsupext_9.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsupext_8.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsupext_7.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsupext_6.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            ' This caption is a plain literal and does not go through oApp.Tr.
            Me.ckTb_modsupext_5.SOLNONEXSetParam(Me.oMenu, "Analisi di bilancio", "S", "N")
            ' From modsupext_4 to modsupext_1 the dotted literal returns, matching modsupext_30 to
            ' modsupext_6.
            Me.ckTb_modsupext_4.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsupext_3.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsupext_2.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modsupext_1.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")

            ' The modptn group repeats the modsupext pattern with no exception. Each of its 30
            ' captions is the same untranslated dotted literal, so a translation table cannot
            ' change any of them. A real caption needs an oApp.Tr call written like the translated
            ' rows above.
            Me.ckTb_modptn_30.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptn_29.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptn_28.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptn_27.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptn_26.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptn_25.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptn_24.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptn_23.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptn_22.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptn_21.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptn_20.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptn_19.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptn_18.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptn_17.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptn_16.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptn_15.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptn_14.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptn_13.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptn_12.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptn_11.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptn_10.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptn_9.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptn_8.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptn_7.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptn_6.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptn_5.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptn_4.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptn_3.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptn_2.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            ' modptn_1 is the last of its group. modptnext starts after a blank line with the same
            ' thirty placeholder rows and the same "S"/"N" pair.
            Me.ckTb_modptn_1.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")

            Me.ckTb_modptnext_30.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptnext_29.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptnext_28.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptnext_27.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptnext_26.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptnext_25.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptnext_24.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptnext_23.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptnext_22.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptnext_21.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptnext_20.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptnext_19.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptnext_18.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptnext_17.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptnext_16.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptnext_15.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptnext_14.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptnext_13.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptnext_12.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptnext_11.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptnext_10.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptnext_9.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptnext_8.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptnext_7.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptnext_6.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptnext_5.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptnext_4.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptnext_3.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            Me.ckTb_modptnext_2.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            ' modptnext_1 is the last module checkbox. The remaining calls in this method set the
            ' numeric length fields, the payroll field flags and the discount section.
            Me.ckTb_modptnext_1.SOLNONEXSetParam(Me.oMenu, "......................................", "S", "N")
            ' Series length is limited to 1–3 and takes a single digit.
            Me.edTb_seriemaxlen.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 130071244621821070, "Lunghezza serie"), "0", 1, 1, 3)
            ' Article code length is limited to 18–50 and takes two digits. A value below 18 is
            ' outside the range.
            Me.edTb_maxlencodart.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 130541237432716164, "Lunghezza codice articolo"), "0", 2, 18, 50)

            ' The payroll year field is both hidden and disabled, so it can neither be seen nor
            ' edited on this form.
            Me.edTb_annopaghe.Visible = False
            ' edTb_annopaghe gets no SetParam call in this method. Unlike the other numeric
            ' fields, it receives no caption or range here, only these two flags.
            Me.edTb_annopaghe.Enabled = False

            'carico dati per la combo delle priorità
            Dim dtb As New DataTable

            ' The code and the shown text hold the same string, so the combo displays exactly the
            ' value that is stored.
            dtb.Columns.Add("cod", GetType(String))
            ' Both columns are String, so a value read back through the "cod" member is a string
            ' such as "ABCDEF", not a number or a single character.
            dtb.Columns.Add("val", GetType(String))

            ' The letters A–F are discounts 1–6, as in the ckSc captions. "ABCDEF" applies them in
            ' number order. "ACBDFE" swaps 2 with 3 and 5 with 6, giving the order 1, 3, 2, 4, 6,
            ' 5.
            dtb.Rows.Add("ABCDEF", "ABCDEF")
            ' The combo offers only these two orders. A stored priority that matches neither
            ' string has no row in this list to select.
            dtb.Rows.Add("ACBDFE", "ACBDFE")

            ' After this, the rows are in Unchanged state rather than Added before the table is
            ' bound.
            dtb.AcceptChanges()

            ' The data source is set before the value and display members, in the same order used
            ' for the discount combos.
            Me.cbScPrior.DataSource = dtb
            ' ValueMember "cod" makes the selected value the code column, and DisplayMember "val"
            ' picks the column shown to the user.
            Me.cbScPrior.ValueMember = "cod"
            Me.cbScPrior.DisplayMember = "val"

            'tipologia sconti
            Dim dtt As New DataTable

            ' dtt uses the same column names as dtb, so the same "cod" and "val" member names work
            ' for both tables.
            dtt.Columns.Add("cod", GetType(String))
            dtt.Columns.Add("val", GetType(String))

            ' Only these two codes exist: "C" adds to the other discounts and "S" replaces them.
            ' The captions are plain literals and do not go through oApp.Tr.
            dtt.Rows.Add("C", "Cumulativo")
            ' A combo bound to this table returns the one-letter code, so a cbSc value read back
            ' is "C" or "S". The words Cumulativo and Sostitutivo are only what the user sees.
            dtt.Rows.Add("S", "Sostitutivo")

            ' As with dtb, AcceptChanges runs after the last row is added and before any combo is
            ' bound to the table.
            dtt.AcceptChanges()

            ' One DataTable instance is shared by all six discount combos. Adding or changing a
            ' row in it changes the list in all six.
            Me.cbSc1.DataSource = dtt
            ' cbSc1 through cbSc6 each get the same three assignments in the same order: data
            ' source, then value member, then display member.
            Me.cbSc1.ValueMember = "cod"
            Me.cbSc1.DisplayMember = "val"

            Me.cbSc2.DataSource = dtt
            Me.cbSc2.ValueMember = "cod"
            Me.cbSc2.DisplayMember = "val"

            Me.cbSc3.DataSource = dtt
            Me.cbSc3.ValueMember = "cod"
            Me.cbSc3.DisplayMember = "val"

            Me.cbSc4.DataSource = dtt
            Me.cbSc4.ValueMember = "cod"
            Me.cbSc4.DisplayMember = "val"

            Me.cbSc5.DataSource = dtt
            Me.cbSc5.ValueMember = "cod"
            Me.cbSc5.DisplayMember = "val"

            ' cbSc6 is the last combo bound to dtt. Another discount combo would need the same
            ' three lines pointing at dtt to offer the same two choices.
            Me.cbSc6.DataSource = dtt
            Me.cbSc6.ValueMember = "cod"
            Me.cbSc6.DisplayMember = "val"

            ' The combos get their captions only after their data sources are bound.
            Me.ckSconti.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 130428245666847345, "Gestisci gli sconti"), "S", "N")

            ' cbScPrior, like cbTb_opz_1 and the cbSc combos, takes only a translated caption and
            ' no menu or value pair.
            Me.cbScPrior.SOLNONEXSetParam(oApp.Tr(Me, 130428245667159833, "Priorità sconti"))

            ' The six combos are captioned from 6 down to 1, and the number in each caption
            ' matches the control suffix, so cbSc6 is discount 6.
            Me.cbSc6.SOLNONEXSetParam(oApp.Tr(Me, 130428245667316108, "Sconto cumulativo/sostitutivo 6"))
            Me.cbSc5.SOLNONEXSetParam(oApp.Tr(Me, 130428245667472341, "Sconto cumulativo/sostitutivo 5"))
            Me.cbSc4.SOLNONEXSetParam(oApp.Tr(Me, 130428245667628617, "Sconto cumulativo/sostitutivo 4"))
            Me.cbSc3.SOLNONEXSetParam(oApp.Tr(Me, 130428245667784872, "Sconto cumulativo/sostitutivo 3"))
            Me.cbSc2.SOLNONEXSetParam(oApp.Tr(Me, 130428245667941105, "Sconto cumulativo/sostitutivo 2"))
            Me.cbSc1.SOLNONEXSetParam(oApp.Tr(Me, 130428245668097355, "Sconto cumulativo/sostitutivo 1"))

            ' The letter in each caption ties the discount number to its letter in the priority
            ' codes above: 1/A through 6/F.
            Me.ckSc6.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 130428245668253609, "Gestisci sconto 6 / F"), "S", "N")
            Me.ckSc5.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 130428245668409868, "Gestisci sconto 5 / E"), "S", "N")
            Me.ckSc4.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 130428245668566131, "Gestisci sconto 4 / D"), "S", "N")
            Me.ckSc3.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 130428245668722389, "Gestisci sconto 3 / C"), "S", "N")
            Me.ckSc2.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 130428245668878640, "Gestisci sconto 2 / B"), "S", "N")
            ' Each of the six ckSc checkboxes stores "S"/"N". ckSc1 and cbSc1 both refer to
            ' discount 1, which is letter A in the priority codes.
            Me.ckSc1.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 130428245669034907, "Gestisci sconto 1 / A"), "S", "N")

            ' The three remaining discount options use the usual "S"/"N" pair, so code reading
            ' them can test for "S" in the same way as for ckSconti and ckSc1 to ckSc6.
            Me.ckSconGenex.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 130431647863871461, "Gestisci sconti generici clienti con sconti generici articoli"), "S", "N")

            Me.ckSconSpecNoCum.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 130428271280202485, "Ignora altri sconti se trovato sconto specifico cliente / articolo"), "S", "N")
            ' ckSconClCliDaList is set after ckSconSpecNoCum here, although the two are declared
            ' in the opposite order; declaration order and setup order are independent of each
            ' other.
            Me.ckSconClCliDaList.SOLNONEXSetParam(Me.oMenu, oApp.Tr(Me, 130428271266488844, "Classe sconto cliente presa da numero listino"), "S", "N")


            ' The customization script runs last, so it sees every caption, range and combo list
            ' already in place and can override them. An exception it raises is handled by the
            ' Catch below like any other setup error.
            SOLNONEXScriptExec("InitControls", Me, Nothing)

        Catch exc As Exception
            ' Any error in the body stops the remaining setup at that point. The steps after the
            ' failing line, including the script, do not run.
            GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
        ' This call is outside the outer Try, so it runs both after a normal finish and after the
        ' Catch has handled an error.
        Me.InitControlsBeginEndInit(Me, True)
    End Sub

End Class
