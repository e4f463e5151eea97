Partial Public Class frm_Main

    Inherits System.Windows.Forms.Form
#Region " Localization and Misc."
    ''' <summary>
    ''' This reapplies the current language from myDictionary to the captions, tooltips, menu items
    ''' and column headers of the main window. Besides control text, it refills strMonths and
    ''' strWeekdays and rewrites three GridHeader entries inside myDictionary, so code relying on
    ''' those must run after it. Every lookup uses a fixed key, so a control added to the form keeps
    ''' its designer text until a line is added here.
    ''' </summary>
    Private Sub SetLanguage()
        ' The three window-button labels receive only a tooltip here and never a Text value, so
        ' whatever the designer gave them stays visible. SetToolTip replaces any tooltip the
        ' control already had in ttp_ShortDesc. Running this method again after a language switch
        ' therefore leaves one tooltip per control, in the new language, rather than adding a
        ' second one.
        ttp_ShortDesc.SetToolTip(lbl_WndClose, myDictionary("Close"))
        ' "Maximize/Restore" is a single key with the slash as part of it. The tooltip does not
        ' change with the window state here, so one string has to cover both the maximize and the
        ' restore action.
        ttp_ShortDesc.SetToolTip(lbl_WndMaximizeExSize, myDictionary("Maximize/Restore"))
        ttp_ShortDesc.SetToolTip(lbl_WndMinimize, myDictionary("Minimize"))

        ' The spaces on both sides pad the caption inside the menu-bar label. A translation entry
        ' should hold the bare word, because the padding is added here.
        lbl_MM_File.Text = " " & myDictionary("File") & " "
        ' The remaining menu-bar labels use the same padding as File: one bare key each, with one
        ' space on either side. For example, an entry "Definitions" (11 characters) makes the
        ' label text 13 characters long.
        lbl_MM_Definitions.Text = " " & myDictionary("Definitions") & " "
        lbl_MM_Calls.Text = " " & myDictionary("Calls") & " "
        lbl_MM_Tools.Text = " " & myDictionary("Tools") & " "
        lbl_MM_View.Text = " " & myDictionary("View") & " "
        lbl_MM_Options.Text = " " & myDictionary("Options") & " "
        ' The "Help" key also labels item 0 of ctm_SM_Help further down. The menu-bar label and
        ' that first Help item therefore always translate together, differing only by the padding
        ' added here.
        lbl_MM_Help.Text = " " & myDictionary("Help") & " "

        ' Menu items are addressed by position. Inserting or reordering items in a context menu
        ' shifts which item receives which caption.
        ctm_SM_File.MenuItems(0).Text = myDictionary("Quit")
        ' Definitions items 0 to 4 take five keys in this order. The icon tooltips below reuse the
        ' same five keys in the same order. Renaming a key here without changing the matching icon
        ' line makes the menu and the icon show different wording.
        ctm_SM_Definitions.MenuItems(0).Text = myDictionary("Define Extension")
        ctm_SM_Definitions.MenuItems(1).Text = myDictionary("Define Account Code")
        ctm_SM_Definitions.MenuItems(2).Text = myDictionary("Define User")
        ctm_SM_Definitions.MenuItems(3).Text = myDictionary("Define Department")
        ctm_SM_Definitions.MenuItems(4).Text = myDictionary("Define External Line")
        ' Only item 0 of the Calls menu is relabelled. Any further item added to ctm_SM_Calls
        ' keeps its designer text until a line is added here.
        ctm_SM_Calls.MenuItems(0).Text = myDictionary("Call List")

        ' The item names the view the user would switch to, not the current one: with blnTabView
        ' True it offers "Icon View". The caption only matches the value blnTabView has at this
        ' moment, so whatever toggles the view has to update this text too.
        If blnTabView = True Then
            ' Both branches write only item 0 of ctm_SM_View, so other items in that menu keep
            ' their text. A False blnTabView falls through to the Else branch and gets the
            ' "Tabular View" caption.
            ctm_SM_View.MenuItems(0).Text = myDictionary("Icon View")
        Else
            ctm_SM_View.MenuItems(0).Text = myDictionary("Tabular View")
        End If

        ' The two Tools keys, "Backup Tool" and "Billing Tool", are used again for the icon
        ' tooltips further down, so one entry serves both the menu item and its icon.
        ctm_SM_Tools.MenuItems(0).Text = myDictionary("Backup Tool")
        ctm_SM_Tools.MenuItems(1).Text = myDictionary("Billing Tool")
        ' Options item 1 is not relabelled here and keeps its designer text; the captions below go
        ' to items 2 to 5 by position.
        ctm_SM_Options.MenuItems(0).Text = myDictionary("Language Selection")
        ' Writing MenuItems(5) needs ctm_SM_Options to hold at least six items. With fewer, the
        ' index is out of range and the method stops at that line, so every control after it keeps
        ' the previous language. The same holds for every positional index in this method.
        ctm_SM_Options.MenuItems(2).Text = myDictionary("Company Options")
        ctm_SM_Options.MenuItems(3).Text = myDictionary("Call Direction Options")
        ctm_SM_Options.MenuItems(4).Text = myDictionary("Mobile Configuration")
        ctm_SM_Options.MenuItems(5).Text = myDictionary("Change Password")

        ' Help items 1 and 3 are not relabelled here and keep their designer text.
        ctm_SM_Help.MenuItems(0).Text = myDictionary("Help")
        ctm_SM_Help.MenuItems(2).Text = myDictionary("About")
        ' "Check For Updates" goes to item 4, so ctm_SM_Help needs at least five items for this
        ' line to run.
        ctm_SM_Help.MenuItems(4).Text = myDictionary("Check For Updates")

        ' The icon tooltips reuse the keys of the Definitions, Calls and Tools menu items, so one
        ' translation serves both places.
        ttp_ShortDesc.SetToolTip(pic_Icons_DahiliTanimla, myDictionary("Define Extension"))
        ' Each icon gets a tooltip only, under the same key as its menu item: five Definitions
        ' keys, the one Calls key and the two Tools keys, eight in all.
        ttp_ShortDesc.SetToolTip(pic_Icons_AccountCodeTanimla, myDictionary("Define Account Code"))
        ttp_ShortDesc.SetToolTip(pic_Icons_KullaniciTanimla, myDictionary("Define User"))
        ttp_ShortDesc.SetToolTip(pic_Icons_DepartmanTanimla, myDictionary("Define Department"))
        ttp_ShortDesc.SetToolTip(pic_Icons_HatTanimla, myDictionary("Define External Line"))
        ttp_ShortDesc.SetToolTip(pic_Icons_GorusmeListesi, myDictionary("Call List"))
        ttp_ShortDesc.SetToolTip(pic_Icons_YedeklemeAraci, myDictionary("Backup Tool"))
        ttp_ShortDesc.SetToolTip(pic_Icons_UcretlendirmeAraci, myDictionary("Billing Tool"))

        ' These nine keys are reused three more times below: for tooltips on the same labels, for
        ' the lbl_TM_ labels and for the panel Tags. Keeping one key per section keeps all four
        ' places naming a section alike.
        lbl_LM_Genel.Text = myDictionary("General")
        lbl_LM_Departmanlar.Text = myDictionary("Departments")
        lbl_LM_Kullanicilar.Text = myDictionary("Users")
        lbl_LM_Dahililer.Text = myDictionary("Extensions")
        lbl_LM_KullaniciKodlari.Text = myDictionary("Account Codes")
        lbl_LM_Hatlar.Text = myDictionary("External Lines")
        lbl_LM_Rehber.Text = myDictionary("Phonebook")
        lbl_LM_Telekomlar.Text = myDictionary("Operators")
        ' "Operator Simulator" names the lbl_LM_OperatorSecici label. The OperatorSecici1 control
        ' called at the end of this method translates its own captions separately.
        lbl_LM_OperatorSecici.Text = myDictionary("Operator Simulator")

        ' Each left-menu label also gets its own caption as a tooltip, looked up under the same
        ' key as its text.
        ttp_ShortDesc.SetToolTip(lbl_LM_Genel, myDictionary("General"))
        ' Tooltip and text come from the same key. A change of key for a section label has to be
        ' made both in the Text line above and in its tooltip line here.
        ttp_ShortDesc.SetToolTip(lbl_LM_Departmanlar, myDictionary("Departments"))
        ttp_ShortDesc.SetToolTip(lbl_LM_Kullanicilar, myDictionary("Users"))
        ttp_ShortDesc.SetToolTip(lbl_LM_Dahililer, myDictionary("Extensions"))
        ttp_ShortDesc.SetToolTip(lbl_LM_KullaniciKodlari, myDictionary("Account Codes"))
        ttp_ShortDesc.SetToolTip(lbl_LM_Hatlar, myDictionary("External Lines"))
        ttp_ShortDesc.SetToolTip(lbl_LM_Rehber, myDictionary("Phonebook"))
        ttp_ShortDesc.SetToolTip(lbl_LM_Telekomlar, myDictionary("Operators"))
        ttp_ShortDesc.SetToolTip(lbl_LM_OperatorSecici, myDictionary("Operator Simulator"))

        ' The lbl_TM_ labels mirror the lbl_LM_ labels one for one. They get Text only and no
        ' tooltip.
        lbl_TM_Genel.Text = myDictionary("General")
        lbl_TM_Departmanlar.Text = myDictionary("Departments")
        lbl_TM_Kullanicilar.Text = myDictionary("Users")
        lbl_TM_Dahililer.Text = myDictionary("Extensions")
        ' This label is looked up under "Account Codes." with a trailing period, a separate entry
        ' from the "Account Codes" key used for the lbl_LM_ label, its tooltip and the panel Tag.
        ' The dictionary needs both entries, and they can be translated independently.
        lbl_TM_KullaniciKodlari.Text = myDictionary("Account Codes.")
        lbl_TM_Hatlar.Text = myDictionary("External Lines")
        lbl_TM_Rehber.Text = myDictionary("Phonebook")
        lbl_TM_Telekomlar.Text = myDictionary("Operators")
        lbl_TM_OperatorSecici.Text = myDictionary("Operator Simulator")

        ' Tag receives a copy of the translated section name for code that reads the panel's Tag.
        ' The copy is taken now, so it only follows a language change when this method runs again.
        pnl_Genel.Tag = myDictionary("General")
        ' Each Tag gets the same key as its lbl_LM_ label, so a Tag and the label of the same
        ' section hold equal text right after this method runs.
        pnl_Departmanlar.Tag = myDictionary("Departments")
        pnl_Kullanicilar.Tag = myDictionary("Users")
        pnl_Dahililer.Tag = myDictionary("Extensions")
        pnl_KullaniciKodlari.Tag = myDictionary("Account Codes")
        pnl_Hatlar.Tag = myDictionary("External Lines")
        pnl_Rehber.Tag = myDictionary("Phonebook")
        pnl_Telekomlar.Tag = myDictionary("Operators")
        pnl_OperatorSecici.Tag = myDictionary("Operator Simulator")

        ' Index 0 is January, so a Date's Month (1 to 12) maps to strMonths(Month - 1); March,
        ' Month 3, is strMonths(2). The array must already have at least 12 slots when this runs,
        ' and strWeekdays at least 7.
        strMonths(0) = myDictionary("January")
        ' Twelve fixed assignments fill indexes 0 to 11 only. Any slot past 11 is never written
        ' here and keeps whatever it held before.
        strMonths(1) = myDictionary("February")
        strMonths(2) = myDictionary("March")
        strMonths(3) = myDictionary("April")
        strMonths(4) = myDictionary("May")
        strMonths(5) = myDictionary("June")
        strMonths(6) = myDictionary("July")
        strMonths(7) = myDictionary("August")
        strMonths(8) = myDictionary("September")
        strMonths(9) = myDictionary("October")
        strMonths(10) = myDictionary("November")
        ' December is index 11, matching Month 12 minus 1.
        strMonths(11) = myDictionary("December")

        ' Index 0 is Monday, unlike .NET's DayOfWeek, where Sunday is 0. Code that indexes this
        ' array from a Date has to shift: index = (DayOfWeek + 6) Mod 7, so Sunday 0 gives 6 and
        ' Wednesday 3 gives 2.
        strWeekdays(0) = myDictionary("Monday")
        ' Following the shift rule, Thursday has DayOfWeek 4, and (4 + 6) Mod 7 = 3, which is this
        ' slot.
        strWeekdays(1) = myDictionary("Tuesday")
        strWeekdays(2) = myDictionary("Wednesday")
        strWeekdays(3) = myDictionary("Thursday")
        strWeekdays(4) = myDictionary("Friday")
        strWeekdays(5) = myDictionary("Saturday")
        ' Sunday is the last slot, index 6, so the array runs Monday to Sunday with no wraparound
        ' inside the stored order.
        strWeekdays(6) = myDictionary("Sunday")

        ' Every chart legend heading uses the single "Legend" key, so a chart added to the form
        ' needs its own line here.
        mct_Genel_FirmaGenel.myLegend.HeadText = myDictionary("Legend")
        ' Six chart controls get a legend heading here, and the tooltip block below has six
        ' matching groups of buttons and radios. A new chart needs a line in both places.
        mct_Genel_Departman.myLegend.HeadText = myDictionary("Legend")
        mct_Genel_Kullanici.myLegend.HeadText = myDictionary("Legend")
        mct_Departmanlar_Departman.myLegend.HeadText = myDictionary("Legend")
        mct_Kullanicilar_Kullanici.myLegend.HeadText = myDictionary("Legend")
        mct_Hatlar_Hat.myLegend.HeadText = myDictionary("Legend")

        ' Each chart panel repeats the same six tooltips. The Amount radios are labelled with the
        ' "Number" key.
        ttp_ShortDesc.SetToolTip(btn_Genel_GenelPrevious, myDictionary("Previous Month"))
        ' Six groups of six SetToolTip calls make 36 in all. The Previous, Current and Next
        ' buttons and the three type radios get tooltips only, so their visible Text stays as set
        ' in the designer.
        ttp_ShortDesc.SetToolTip(btn_Genel_GenelCurrent, myDictionary("Current Month"))
        ttp_ShortDesc.SetToolTip(btn_Genel_GenelNext, myDictionary("Next Month"))
        ttp_ShortDesc.SetToolTip(rad_Genel_GenelTypeCost, myDictionary("Cost"))
        ttp_ShortDesc.SetToolTip(rad_Genel_GenelTypeDuration, myDictionary("Duration"))
        ' "Number" is a different key from "Number of Calls", which labels the report group boxes
        ' further down, so the two can be worded differently.
        ttp_ShortDesc.SetToolTip(rad_Genel_GenelTypeAmount, myDictionary("Number"))
        ttp_ShortDesc.SetToolTip(btn_Genel_DepartmanPrevious, myDictionary("Previous Month"))
        ttp_ShortDesc.SetToolTip(btn_Genel_DepartmanCurrent, myDictionary("Current Month"))
        ttp_ShortDesc.SetToolTip(btn_Genel_DepartmanNext, myDictionary("Next Month"))
        ttp_ShortDesc.SetToolTip(rad_Genel_DepartmanTypeCost, myDictionary("Cost"))
        ttp_ShortDesc.SetToolTip(rad_Genel_DepartmanTypeDuration, myDictionary("Duration"))
        ttp_ShortDesc.SetToolTip(rad_Genel_DepartmanTypeAmount, myDictionary("Number"))
        ttp_ShortDesc.SetToolTip(btn_Genel_KullaniciPrevious, myDictionary("Previous Month"))
        ttp_ShortDesc.SetToolTip(btn_Genel_KullaniciCurrent, myDictionary("Current Month"))
        ttp_ShortDesc.SetToolTip(btn_Genel_KullaniciNext, myDictionary("Next Month"))
        ttp_ShortDesc.SetToolTip(rad_Genel_KullaniciTypeCost, myDictionary("Cost"))
        ttp_ShortDesc.SetToolTip(rad_Genel_KullaniciTypeDuration, myDictionary("Duration"))
        ttp_ShortDesc.SetToolTip(rad_Genel_KullaniciTypeAmount, myDictionary("Number"))
        ' From here on the control names carry the section prefix (Departmanlar_, Kullanicilar_,
        ' Hatlar_) in place of Genel_, but the six keys per group are the same.
        ttp_ShortDesc.SetToolTip(btn_Departmanlar_DepartmanPrevious, myDictionary("Previous Month"))
        ttp_ShortDesc.SetToolTip(btn_Departmanlar_DepartmanCurrent, myDictionary("Current Month"))
        ttp_ShortDesc.SetToolTip(btn_Departmanlar_DepartmanNext, myDictionary("Next Month"))
        ttp_ShortDesc.SetToolTip(rad_Departmanlar_DepartmanTypeCost, myDictionary("Cost"))
        ttp_ShortDesc.SetToolTip(rad_Departmanlar_DepartmanTypeDuration, myDictionary("Duration"))
        ttp_ShortDesc.SetToolTip(rad_Departmanlar_DepartmanTypeAmount, myDictionary("Number"))
        ttp_ShortDesc.SetToolTip(btn_Kullanicilar_KullaniciPrevious, myDictionary("Previous Month"))
        ttp_ShortDesc.SetToolTip(btn_Kullanicilar_KullaniciCurrent, myDictionary("Current Month"))
        ttp_ShortDesc.SetToolTip(btn_Kullanicilar_KullaniciNext, myDictionary("Next Month"))
        ttp_ShortDesc.SetToolTip(rad_Kullanicilar_KullaniciTypeCost, myDictionary("Cost"))
        ttp_ShortDesc.SetToolTip(rad_Kullanicilar_KullaniciTypeDuration, myDictionary("Duration"))
        ttp_ShortDesc.SetToolTip(rad_Kullanicilar_KullaniciTypeAmount, myDictionary("Number"))
        ttp_ShortDesc.SetToolTip(btn_Hatlar_HatPrevious, myDictionary("Previous Month"))
        ttp_ShortDesc.SetToolTip(btn_Hatlar_HatCurrent, myDictionary("Current Month"))
        ttp_ShortDesc.SetToolTip(btn_Hatlar_HatNext, myDictionary("Next Month"))
        ttp_ShortDesc.SetToolTip(rad_Hatlar_HatTypeCost, myDictionary("Cost"))
        ttp_ShortDesc.SetToolTip(rad_Hatlar_HatTypeDuration, myDictionary("Duration"))
        ttp_ShortDesc.SetToolTip(rad_Hatlar_HatTypeAmount, myDictionary("Number"))

        ' The report filter panels do not share one layout. Rapor4 and Rapor5 also have a "Number
        ' of Calls" group, while Rapor8 to Rapor11 have no call type group or call type boxes.
        ' Each panel lists only the controls it owns, so a control added to a panel needs its own
        ' line here.
        grb_Rapor1_TarihAraligi.Text = myDictionary("Date Interval")
        ' A full Genel report panel takes 15 assignments: three group boxes, three direction
        ' radios, eight call type checkboxes and one button.
        grb_Rapor1_AramaYonu.Text = myDictionary("Call Direction")
        grb_Rapor1_AramaTipi.Text = myDictionary("Call Type")
        rad_Rapor1_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_Rapor1_YonIc.Text = myDictionary("Incoming")
        rad_Rapor1_YonDis.Text = myDictionary("Outgoing")
        ' The eight call type checkboxes are matched to keys one by one, and the checkbox names do
        ' not spell out their keys. When changing a translation, search by the key string rather
        ' than by the control name.
        chk_Rapor1_Sehirici.Text = myDictionary("Local")
        chk_Rapor1_Sehirlerarasi.Text = myDictionary("Long Distance")
        chk_Rapor1_Milletlerarasi.Text = myDictionary("International")
        chk_Rapor1_CepTelefonu.Text = myDictionary("Mobile Phone")
        chk_Rapor1_UcretsizServisler.Text = myDictionary("Toll-Free Services")
        chk_Rapor1_ISPServisleri.Text = myDictionary("Internet")
        chk_Rapor1_MesajServisleri.Text = myDictionary("Information Services")
        chk_Rapor1_TelekomServisleri.Text = myDictionary("Operator Services")
        ' Only the button name carries the Genel_ part (btn_Genel_Rapor1_RaporAl), while the group
        ' boxes, radios and checkboxes of the same panel do not. A search for "Genel_Rapor1" finds
        ' the button alone.
        btn_Genel_Rapor1_RaporAl.Text = myDictionary("Generate Report")
        ' Rapor2 and Rapor3 repeat the Rapor1 block key for key, 15 assignments each.
        grb_Rapor2_TarihAraligi.Text = myDictionary("Date Interval")
        grb_Rapor2_AramaYonu.Text = myDictionary("Call Direction")
        grb_Rapor2_AramaTipi.Text = myDictionary("Call Type")
        rad_Rapor2_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_Rapor2_YonIc.Text = myDictionary("Incoming")
        rad_Rapor2_YonDis.Text = myDictionary("Outgoing")
        chk_Rapor2_Sehirici.Text = myDictionary("Local")
        chk_Rapor2_Sehirlerarasi.Text = myDictionary("Long Distance")
        chk_Rapor2_Milletlerarasi.Text = myDictionary("International")
        chk_Rapor2_CepTelefonu.Text = myDictionary("Mobile Phone")
        chk_Rapor2_UcretsizServisler.Text = myDictionary("Toll-Free Services")
        chk_Rapor2_ISPServisleri.Text = myDictionary("Internet")
        chk_Rapor2_MesajServisleri.Text = myDictionary("Information Services")
        chk_Rapor2_TelekomServisleri.Text = myDictionary("Operator Services")
        btn_Genel_Rapor2_RaporAl.Text = myDictionary("Generate Report")
        grb_Rapor3_TarihAraligi.Text = myDictionary("Date Interval")
        grb_Rapor3_AramaYonu.Text = myDictionary("Call Direction")
        grb_Rapor3_AramaTipi.Text = myDictionary("Call Type")
        rad_Rapor3_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_Rapor3_YonIc.Text = myDictionary("Incoming")
        rad_Rapor3_YonDis.Text = myDictionary("Outgoing")
        chk_Rapor3_Sehirici.Text = myDictionary("Local")
        chk_Rapor3_Sehirlerarasi.Text = myDictionary("Long Distance")
        chk_Rapor3_Milletlerarasi.Text = myDictionary("International")
        chk_Rapor3_CepTelefonu.Text = myDictionary("Mobile Phone")
        chk_Rapor3_UcretsizServisler.Text = myDictionary("Toll-Free Services")
        chk_Rapor3_ISPServisleri.Text = myDictionary("Internet")
        chk_Rapor3_MesajServisleri.Text = myDictionary("Information Services")
        chk_Rapor3_TelekomServisleri.Text = myDictionary("Operator Services")
        btn_Genel_Rapor3_RaporAl.Text = myDictionary("Generate Report")
        grb_Rapor4_TarihAraligi.Text = myDictionary("Date Interval")
        grb_Rapor4_AramaYonu.Text = myDictionary("Call Direction")
        grb_Rapor4_AramaTipi.Text = myDictionary("Call Type")
        ' The extra "Number of Calls" group brings Rapor4, and Rapor5 after it, to 16 assignments.
        grb_Rapor4_AramaAdedi.Text = myDictionary("Number of Calls")
        rad_Rapor4_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_Rapor4_YonIc.Text = myDictionary("Incoming")
        rad_Rapor4_YonDis.Text = myDictionary("Outgoing")
        chk_Rapor4_Sehirici.Text = myDictionary("Local")
        chk_Rapor4_Sehirlerarasi.Text = myDictionary("Long Distance")
        chk_Rapor4_Milletlerarasi.Text = myDictionary("International")
        chk_Rapor4_CepTelefonu.Text = myDictionary("Mobile Phone")
        chk_Rapor4_UcretsizServisler.Text = myDictionary("Toll-Free Services")
        chk_Rapor4_ISPServisleri.Text = myDictionary("Internet")
        chk_Rapor4_MesajServisleri.Text = myDictionary("Information Services")
        chk_Rapor4_TelekomServisleri.Text = myDictionary("Operator Services")
        btn_Genel_Rapor4_RaporAl.Text = myDictionary("Generate Report")
        grb_Rapor5_TarihAraligi.Text = myDictionary("Date Interval")
        grb_Rapor5_AramaYonu.Text = myDictionary("Call Direction")
        grb_Rapor5_AramaTipi.Text = myDictionary("Call Type")
        grb_Rapor5_AramaAdedi.Text = myDictionary("Number of Calls")
        rad_Rapor5_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_Rapor5_YonIc.Text = myDictionary("Incoming")
        rad_Rapor5_YonDis.Text = myDictionary("Outgoing")
        chk_Rapor5_Sehirici.Text = myDictionary("Local")
        chk_Rapor5_Sehirlerarasi.Text = myDictionary("Long Distance")
        chk_Rapor5_Milletlerarasi.Text = myDictionary("International")
        chk_Rapor5_CepTelefonu.Text = myDictionary("Mobile Phone")
        chk_Rapor5_UcretsizServisler.Text = myDictionary("Toll-Free Services")
        chk_Rapor5_ISPServisleri.Text = myDictionary("Internet")
        chk_Rapor5_MesajServisleri.Text = myDictionary("Information Services")
        chk_Rapor5_TelekomServisleri.Text = myDictionary("Operator Services")
        btn_Genel_Rapor5_RaporAl.Text = myDictionary("Generate Report")
        ' Rapor6 and Rapor7 return to the 15-assignment layout of Rapor1.
        grb_Rapor6_TarihAraligi.Text = myDictionary("Date Interval")
        grb_Rapor6_AramaYonu.Text = myDictionary("Call Direction")
        grb_Rapor6_AramaTipi.Text = myDictionary("Call Type")
        rad_Rapor6_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_Rapor6_YonIc.Text = myDictionary("Incoming")
        rad_Rapor6_YonDis.Text = myDictionary("Outgoing")
        chk_Rapor6_Sehirici.Text = myDictionary("Local")
        chk_Rapor6_Sehirlerarasi.Text = myDictionary("Long Distance")
        chk_Rapor6_Milletlerarasi.Text = myDictionary("International")
        chk_Rapor6_CepTelefonu.Text = myDictionary("Mobile Phone")
        chk_Rapor6_UcretsizServisler.Text = myDictionary("Toll-Free Services")
        chk_Rapor6_ISPServisleri.Text = myDictionary("Internet")
        chk_Rapor6_MesajServisleri.Text = myDictionary("Information Services")
        chk_Rapor6_TelekomServisleri.Text = myDictionary("Operator Services")
        btn_Genel_Rapor6_RaporAl.Text = myDictionary("Generate Report")
        grb_Rapor7_TarihAraligi.Text = myDictionary("Date Interval")
        grb_Rapor7_AramaYonu.Text = myDictionary("Call Direction")
        grb_Rapor7_AramaTipi.Text = myDictionary("Call Type")
        rad_Rapor7_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_Rapor7_YonIc.Text = myDictionary("Incoming")
        rad_Rapor7_YonDis.Text = myDictionary("Outgoing")
        chk_Rapor7_Sehirici.Text = myDictionary("Local")
        chk_Rapor7_Sehirlerarasi.Text = myDictionary("Long Distance")
        chk_Rapor7_Milletlerarasi.Text = myDictionary("International")
        chk_Rapor7_CepTelefonu.Text = myDictionary("Mobile Phone")
        chk_Rapor7_UcretsizServisler.Text = myDictionary("Toll-Free Services")
        chk_Rapor7_ISPServisleri.Text = myDictionary("Internet")
        chk_Rapor7_MesajServisleri.Text = myDictionary("Information Services")
        chk_Rapor7_TelekomServisleri.Text = myDictionary("Operator Services")
        btn_Genel_Rapor7_RaporAl.Text = myDictionary("Generate Report")
        ' Rapor8 takes six assignments: two group boxes, three direction radios and the button.
        ' Rapor9 to Rapor11 repeat the same six.
        grb_Rapor8_TarihAraligi.Text = myDictionary("Date Interval")
        grb_Rapor8_AramaYonu.Text = myDictionary("Call Direction")
        rad_Rapor8_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_Rapor8_YonIc.Text = myDictionary("Incoming")
        rad_Rapor8_YonDis.Text = myDictionary("Outgoing")
        btn_Genel_Rapor8_RaporAl.Text = myDictionary("Generate Report")
        grb_Rapor9_TarihAraligi.Text = myDictionary("Date Interval")
        grb_Rapor9_AramaYonu.Text = myDictionary("Call Direction")
        rad_Rapor9_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_Rapor9_YonIc.Text = myDictionary("Incoming")
        rad_Rapor9_YonDis.Text = myDictionary("Outgoing")
        btn_Genel_Rapor9_RaporAl.Text = myDictionary("Generate Report")
        grb_Rapor10_TarihAraligi.Text = myDictionary("Date Interval")
        grb_Rapor10_AramaYonu.Text = myDictionary("Call Direction")
        rad_Rapor10_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_Rapor10_YonIc.Text = myDictionary("Incoming")
        rad_Rapor10_YonDis.Text = myDictionary("Outgoing")
        btn_Genel_Rapor10_RaporAl.Text = myDictionary("Generate Report")
        grb_Rapor11_TarihAraligi.Text = myDictionary("Date Interval")
        grb_Rapor11_AramaYonu.Text = myDictionary("Call Direction")
        rad_Rapor11_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_Rapor11_YonIc.Text = myDictionary("Incoming")
        rad_Rapor11_YonDis.Text = myDictionary("Outgoing")
        btn_Genel_Rapor11_RaporAl.Text = myDictionary("Generate Report")

        ' Department panels add a department list with Select All and Clear All links. Rapor4 and
        ' Rapor5 carry the "Number of Calls" group, and Rapor6 has no call type filters.
        grb_Departmanlar_Rapor1_TarihAraligi.Text = myDictionary("Date Interval")
        ' A department panel with call type filters takes 18 assignments. The three beyond the
        ' Genel layout are the Departments group box and the two link labels. Here the button name
        ' uses the Departmanlar_ prefix like the other controls.
        grb_Departmanlar_Rapor1_AramaYonu.Text = myDictionary("Call Direction")
        grb_Departmanlar_Rapor1_AramaTipi.Text = myDictionary("Call Type")
        ' The list group title uses the same "Departments" key as the section label and panel Tag,
        ' so they translate identically.
        grb_Departmanlar_Rapor1_Departmanlar.Text = myDictionary("Departments")
        ' The two link labels use "Select All" and "Clear All". These same two keys recur in every
        ' user, extension, account code and external line panel below.
        llb_Departmanlar_Rapor1_TumunuSec.Text = myDictionary("Select All")
        llb_Departmanlar_Rapor1_Temizle.Text = myDictionary("Clear All")
        rad_Departmanlar_Rapor1_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_Departmanlar_Rapor1_YonIc.Text = myDictionary("Incoming")
        rad_Departmanlar_Rapor1_YonDis.Text = myDictionary("Outgoing")
        chk_Departmanlar_Rapor1_Sehirici.Text = myDictionary("Local")
        chk_Departmanlar_Rapor1_Sehirlerarasi.Text = myDictionary("Long Distance")
        chk_Departmanlar_Rapor1_Milletlerarasi.Text = myDictionary("International")
        chk_Departmanlar_Rapor1_CepTelefonu.Text = myDictionary("Mobile Phone")
        chk_Departmanlar_Rapor1_UcretsizServisler.Text = myDictionary("Toll-Free Services")
        chk_Departmanlar_Rapor1_ISPServisleri.Text = myDictionary("Internet")
        chk_Departmanlar_Rapor1_MesajServisleri.Text = myDictionary("Information Services")
        chk_Departmanlar_Rapor1_TelekomServisleri.Text = myDictionary("Operator Services")
        btn_Departmanlar_Rapor1_RaporAl.Text = myDictionary("Generate Report")
        grb_Departmanlar_Rapor2_TarihAraligi.Text = myDictionary("Date Interval")
        grb_Departmanlar_Rapor2_AramaYonu.Text = myDictionary("Call Direction")
        grb_Departmanlar_Rapor2_AramaTipi.Text = myDictionary("Call Type")
        grb_Departmanlar_Rapor2_Departmanlar.Text = myDictionary("Departments")
        llb_Departmanlar_Rapor2_TumunuSec.Text = myDictionary("Select All")
        llb_Departmanlar_Rapor2_Temizle.Text = myDictionary("Clear All")
        rad_Departmanlar_Rapor2_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_Departmanlar_Rapor2_YonIc.Text = myDictionary("Incoming")
        rad_Departmanlar_Rapor2_YonDis.Text = myDictionary("Outgoing")
        chk_Departmanlar_Rapor2_Sehirici.Text = myDictionary("Local")
        chk_Departmanlar_Rapor2_Sehirlerarasi.Text = myDictionary("Long Distance")
        chk_Departmanlar_Rapor2_Milletlerarasi.Text = myDictionary("International")
        chk_Departmanlar_Rapor2_CepTelefonu.Text = myDictionary("Mobile Phone")
        chk_Departmanlar_Rapor2_UcretsizServisler.Text = myDictionary("Toll-Free Services")
        chk_Departmanlar_Rapor2_ISPServisleri.Text = myDictionary("Internet")
        chk_Departmanlar_Rapor2_MesajServisleri.Text = myDictionary("Information Services")
        chk_Departmanlar_Rapor2_TelekomServisleri.Text = myDictionary("Operator Services")
        btn_Departmanlar_Rapor2_RaporAl.Text = myDictionary("Generate Report")
        grb_Departmanlar_Rapor3_TarihAraligi.Text = myDictionary("Date Interval")
        grb_Departmanlar_Rapor3_AramaYonu.Text = myDictionary("Call Direction")
        grb_Departmanlar_Rapor3_AramaTipi.Text = myDictionary("Call Type")
        grb_Departmanlar_Rapor3_Departmanlar.Text = myDictionary("Departments")
        llb_Departmanlar_Rapor3_TumunuSec.Text = myDictionary("Select All")
        llb_Departmanlar_Rapor3_Temizle.Text = myDictionary("Clear All")
        rad_Departmanlar_Rapor3_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_Departmanlar_Rapor3_YonIc.Text = myDictionary("Incoming")
        rad_Departmanlar_Rapor3_YonDis.Text = myDictionary("Outgoing")
        chk_Departmanlar_Rapor3_Sehirici.Text = myDictionary("Local")
        chk_Departmanlar_Rapor3_Sehirlerarasi.Text = myDictionary("Long Distance")
        chk_Departmanlar_Rapor3_Milletlerarasi.Text = myDictionary("International")
        chk_Departmanlar_Rapor3_CepTelefonu.Text = myDictionary("Mobile Phone")
        chk_Departmanlar_Rapor3_UcretsizServisler.Text = myDictionary("Toll-Free Services")
        chk_Departmanlar_Rapor3_ISPServisleri.Text = myDictionary("Internet")
        chk_Departmanlar_Rapor3_MesajServisleri.Text = myDictionary("Information Services")
        chk_Departmanlar_Rapor3_TelekomServisleri.Text = myDictionary("Operator Services")
        btn_Departmanlar_Rapor3_RaporAl.Text = myDictionary("Generate Report")
        grb_Departmanlar_Rapor4_TarihAraligi.Text = myDictionary("Date Interval")
        grb_Departmanlar_Rapor4_AramaYonu.Text = myDictionary("Call Direction")
        grb_Departmanlar_Rapor4_AramaTipi.Text = myDictionary("Call Type")
        ' With both the "Number of Calls" group and the department list, Rapor4 and Rapor5 take 19
        ' assignments each.
        grb_Departmanlar_Rapor4_AramaAdedi.Text = myDictionary("Number of Calls")
        grb_Departmanlar_Rapor4_Departmanlar.Text = myDictionary("Departments")
        llb_Departmanlar_Rapor4_TumunuSec.Text = myDictionary("Select All")
        llb_Departmanlar_Rapor4_Temizle.Text = myDictionary("Clear All")
        rad_Departmanlar_Rapor4_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_Departmanlar_Rapor4_YonIc.Text = myDictionary("Incoming")
        rad_Departmanlar_Rapor4_YonDis.Text = myDictionary("Outgoing")
        chk_Departmanlar_Rapor4_Sehirici.Text = myDictionary("Local")
        chk_Departmanlar_Rapor4_Sehirlerarasi.Text = myDictionary("Long Distance")
        chk_Departmanlar_Rapor4_Milletlerarasi.Text = myDictionary("International")
        chk_Departmanlar_Rapor4_CepTelefonu.Text = myDictionary("Mobile Phone")
        chk_Departmanlar_Rapor4_UcretsizServisler.Text = myDictionary("Toll-Free Services")
        chk_Departmanlar_Rapor4_ISPServisleri.Text = myDictionary("Internet")
        chk_Departmanlar_Rapor4_MesajServisleri.Text = myDictionary("Information Services")
        chk_Departmanlar_Rapor4_TelekomServisleri.Text = myDictionary("Operator Services")
        btn_Departmanlar_Rapor4_RaporAl.Text = myDictionary("Generate Report")
        grb_Departmanlar_Rapor5_TarihAraligi.Text = myDictionary("Date Interval")
        grb_Departmanlar_Rapor5_AramaYonu.Text = myDictionary("Call Direction")
        grb_Departmanlar_Rapor5_AramaTipi.Text = myDictionary("Call Type")
        grb_Departmanlar_Rapor5_AramaAdedi.Text = myDictionary("Number of Calls")
        grb_Departmanlar_Rapor5_Departmanlar.Text = myDictionary("Departments")
        llb_Departmanlar_Rapor5_TumunuSec.Text = myDictionary("Select All")
        llb_Departmanlar_Rapor5_Temizle.Text = myDictionary("Clear All")
        rad_Departmanlar_Rapor5_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_Departmanlar_Rapor5_YonIc.Text = myDictionary("Incoming")
        rad_Departmanlar_Rapor5_YonDis.Text = myDictionary("Outgoing")
        chk_Departmanlar_Rapor5_Sehirici.Text = myDictionary("Local")
        chk_Departmanlar_Rapor5_Sehirlerarasi.Text = myDictionary("Long Distance")
        chk_Departmanlar_Rapor5_Milletlerarasi.Text = myDictionary("International")
        chk_Departmanlar_Rapor5_CepTelefonu.Text = myDictionary("Mobile Phone")
        chk_Departmanlar_Rapor5_UcretsizServisler.Text = myDictionary("Toll-Free Services")
        chk_Departmanlar_Rapor5_ISPServisleri.Text = myDictionary("Internet")
        chk_Departmanlar_Rapor5_MesajServisleri.Text = myDictionary("Information Services")
        chk_Departmanlar_Rapor5_TelekomServisleri.Text = myDictionary("Operator Services")
        btn_Departmanlar_Rapor5_RaporAl.Text = myDictionary("Generate Report")
        ' Rapor6 drops the call type group and its eight checkboxes, leaving nine assignments.
        grb_Departmanlar_Rapor6_TarihAraligi.Text = myDictionary("Date Interval")
        grb_Departmanlar_Rapor6_AramaYonu.Text = myDictionary("Call Direction")
        grb_Departmanlar_Rapor6_Departmanlar.Text = myDictionary("Departments")
        llb_Departmanlar_Rapor6_TumunuSec.Text = myDictionary("Select All")
        llb_Departmanlar_Rapor6_Temizle.Text = myDictionary("Clear All")
        rad_Departmanlar_Rapor6_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_Departmanlar_Rapor6_YonIc.Text = myDictionary("Incoming")
        rad_Departmanlar_Rapor6_YonDis.Text = myDictionary("Outgoing")
        btn_Departmanlar_Rapor6_RaporAl.Text = myDictionary("Generate Report")

        ' User panels follow the department layout, but none has a "Number of Calls" group, and
        ' Rapor4 has no call type filters.
        grb_Kullanicilar_Rapor1_TarihAraligi.Text = myDictionary("Date Interval")
        ' A user panel with call type filters takes 18 assignments, with the list group titled by
        ' the "Users" key.
        grb_Kullanicilar_Rapor1_AramaYonu.Text = myDictionary("Call Direction")
        grb_Kullanicilar_Rapor1_AramaTipi.Text = myDictionary("Call Type")
        grb_Kullanicilar_Rapor1_Kullanicilar.Text = myDictionary("Users")
        llb_Kullanicilar_Rapor1_TumunuSec.Text = myDictionary("Select All")
        llb_Kullanicilar_Rapor1_Temizle.Text = myDictionary("Clear All")
        rad_Kullanicilar_Rapor1_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_Kullanicilar_Rapor1_YonIc.Text = myDictionary("Incoming")
        rad_Kullanicilar_Rapor1_YonDis.Text = myDictionary("Outgoing")
        chk_Kullanicilar_Rapor1_Sehirici.Text = myDictionary("Local")
        chk_Kullanicilar_Rapor1_Sehirlerarasi.Text = myDictionary("Long Distance")
        chk_Kullanicilar_Rapor1_Milletlerarasi.Text = myDictionary("International")
        chk_Kullanicilar_Rapor1_CepTelefonu.Text = myDictionary("Mobile Phone")
        chk_Kullanicilar_Rapor1_UcretsizServisler.Text = myDictionary("Toll-Free Services")
        chk_Kullanicilar_Rapor1_ISPServisleri.Text = myDictionary("Internet")
        chk_Kullanicilar_Rapor1_MesajServisleri.Text = myDictionary("Information Services")
        chk_Kullanicilar_Rapor1_TelekomServisleri.Text = myDictionary("Operator Services")
        btn_Kullanicilar_Rapor1_RaporAl.Text = myDictionary("Generate Report")
        grb_Kullanicilar_Rapor2_TarihAraligi.Text = myDictionary("Date Interval")
        grb_Kullanicilar_Rapor2_AramaYonu.Text = myDictionary("Call Direction")
        grb_Kullanicilar_Rapor2_AramaTipi.Text = myDictionary("Call Type")
        grb_Kullanicilar_Rapor2_Kullanicilar.Text = myDictionary("Users")
        llb_Kullanicilar_Rapor2_TumunuSec.Text = myDictionary("Select All")
        llb_Kullanicilar_Rapor2_Temizle.Text = myDictionary("Clear All")
        rad_Kullanicilar_Rapor2_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_Kullanicilar_Rapor2_YonIc.Text = myDictionary("Incoming")
        rad_Kullanicilar_Rapor2_YonDis.Text = myDictionary("Outgoing")
        chk_Kullanicilar_Rapor2_Sehirici.Text = myDictionary("Local")
        chk_Kullanicilar_Rapor2_Sehirlerarasi.Text = myDictionary("Long Distance")
        chk_Kullanicilar_Rapor2_Milletlerarasi.Text = myDictionary("International")
        chk_Kullanicilar_Rapor2_CepTelefonu.Text = myDictionary("Mobile Phone")
        chk_Kullanicilar_Rapor2_UcretsizServisler.Text = myDictionary("Toll-Free Services")
        chk_Kullanicilar_Rapor2_ISPServisleri.Text = myDictionary("Internet")
        chk_Kullanicilar_Rapor2_MesajServisleri.Text = myDictionary("Information Services")
        chk_Kullanicilar_Rapor2_TelekomServisleri.Text = myDictionary("Operator Services")
        btn_Kullanicilar_Rapor2_RaporAl.Text = myDictionary("Generate Report")
        grb_Kullanicilar_Rapor3_TarihAraligi.Text = myDictionary("Date Interval")
        grb_Kullanicilar_Rapor3_AramaYonu.Text = myDictionary("Call Direction")
        grb_Kullanicilar_Rapor3_AramaTipi.Text = myDictionary("Call Type")
        grb_Kullanicilar_Rapor3_Kullanicilar.Text = myDictionary("Users")
        llb_Kullanicilar_Rapor3_TumunuSec.Text = myDictionary("Select All")
        llb_Kullanicilar_Rapor3_Temizle.Text = myDictionary("Clear All")
        rad_Kullanicilar_Rapor3_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_Kullanicilar_Rapor3_YonIc.Text = myDictionary("Incoming")
        rad_Kullanicilar_Rapor3_YonDis.Text = myDictionary("Outgoing")
        chk_Kullanicilar_Rapor3_Sehirici.Text = myDictionary("Local")
        chk_Kullanicilar_Rapor3_Sehirlerarasi.Text = myDictionary("Long Distance")
        chk_Kullanicilar_Rapor3_Milletlerarasi.Text = myDictionary("International")
        chk_Kullanicilar_Rapor3_CepTelefonu.Text = myDictionary("Mobile Phone")
        chk_Kullanicilar_Rapor3_UcretsizServisler.Text = myDictionary("Toll-Free Services")
        chk_Kullanicilar_Rapor3_ISPServisleri.Text = myDictionary("Internet")
        chk_Kullanicilar_Rapor3_MesajServisleri.Text = myDictionary("Information Services")
        chk_Kullanicilar_Rapor3_TelekomServisleri.Text = myDictionary("Operator Services")
        btn_Kullanicilar_Rapor3_RaporAl.Text = myDictionary("Generate Report")
        ' Rapor4 takes nine assignments: three group boxes, two link labels, three radios and the
        ' button.
        grb_Kullanicilar_Rapor4_TarihAraligi.Text = myDictionary("Date Interval")
        grb_Kullanicilar_Rapor4_AramaYonu.Text = myDictionary("Call Direction")
        grb_Kullanicilar_Rapor4_Kullanicilar.Text = myDictionary("Users")
        llb_Kullanicilar_Rapor4_TumunuSec.Text = myDictionary("Select All")
        llb_Kullanicilar_Rapor4_Temizle.Text = myDictionary("Clear All")
        rad_Kullanicilar_Rapor4_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_Kullanicilar_Rapor4_YonIc.Text = myDictionary("Incoming")
        rad_Kullanicilar_Rapor4_YonDis.Text = myDictionary("Outgoing")
        btn_Kullanicilar_Rapor4_RaporAl.Text = myDictionary("Generate Report")

        ' Extension panels follow the user layout: Rapor1 to Rapor3 have call type filters and
        ' Rapor4 has only date, direction and the extension list.
        grb_Dahililer_Rapor1_TarihAraligi.Text = myDictionary("Date Interval")
        ' Extension panels mirror the user panels, with the list group titled by the "Extensions"
        ' key.
        grb_Dahililer_Rapor1_AramaYonu.Text = myDictionary("Call Direction")
        grb_Dahililer_Rapor1_AramaTipi.Text = myDictionary("Call Type")
        grb_Dahililer_Rapor1_Dahililer.Text = myDictionary("Extensions")
        llb_Dahililer_Rapor1_TumunuSec.Text = myDictionary("Select All")
        llb_Dahililer_Rapor1_Temizle.Text = myDictionary("Clear All")
        rad_Dahililer_Rapor1_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_Dahililer_Rapor1_YonIc.Text = myDictionary("Incoming")
        rad_Dahililer_Rapor1_YonDis.Text = myDictionary("Outgoing")
        chk_Dahililer_Rapor1_Sehirici.Text = myDictionary("Local")
        chk_Dahililer_Rapor1_Sehirlerarasi.Text = myDictionary("Long Distance")
        chk_Dahililer_Rapor1_Milletlerarasi.Text = myDictionary("International")
        chk_Dahililer_Rapor1_CepTelefonu.Text = myDictionary("Mobile Phone")
        chk_Dahililer_Rapor1_UcretsizServisler.Text = myDictionary("Toll-Free Services")
        chk_Dahililer_Rapor1_ISPServisleri.Text = myDictionary("Internet")
        chk_Dahililer_Rapor1_MesajServisleri.Text = myDictionary("Information Services")
        chk_Dahililer_Rapor1_TelekomServisleri.Text = myDictionary("Operator Services")
        btn_Dahililer_Rapor1_RaporAl.Text = myDictionary("Generate Report")
        grb_Dahililer_Rapor2_TarihAraligi.Text = myDictionary("Date Interval")
        grb_Dahililer_Rapor2_AramaYonu.Text = myDictionary("Call Direction")
        grb_Dahililer_Rapor2_AramaTipi.Text = myDictionary("Call Type")
        grb_Dahililer_Rapor2_Dahililer.Text = myDictionary("Extensions")
        llb_Dahililer_Rapor2_TumunuSec.Text = myDictionary("Select All")
        llb_Dahililer_Rapor2_Temizle.Text = myDictionary("Clear All")
        rad_Dahililer_Rapor2_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_Dahililer_Rapor2_YonIc.Text = myDictionary("Incoming")
        rad_Dahililer_Rapor2_YonDis.Text = myDictionary("Outgoing")
        chk_Dahililer_Rapor2_Sehirici.Text = myDictionary("Local")
        chk_Dahililer_Rapor2_Sehirlerarasi.Text = myDictionary("Long Distance")
        chk_Dahililer_Rapor2_Milletlerarasi.Text = myDictionary("International")
        chk_Dahililer_Rapor2_CepTelefonu.Text = myDictionary("Mobile Phone")
        chk_Dahililer_Rapor2_UcretsizServisler.Text = myDictionary("Toll-Free Services")
        chk_Dahililer_Rapor2_ISPServisleri.Text = myDictionary("Internet")
        chk_Dahililer_Rapor2_MesajServisleri.Text = myDictionary("Information Services")
        chk_Dahililer_Rapor2_TelekomServisleri.Text = myDictionary("Operator Services")
        btn_Dahililer_Rapor2_RaporAl.Text = myDictionary("Generate Report")
        grb_Dahililer_Rapor3_TarihAraligi.Text = myDictionary("Date Interval")
        grb_Dahililer_Rapor3_AramaYonu.Text = myDictionary("Call Direction")
        grb_Dahililer_Rapor3_AramaTipi.Text = myDictionary("Call Type")
        grb_Dahililer_Rapor3_Dahililer.Text = myDictionary("Extensions")
        llb_Dahililer_Rapor3_TumunuSec.Text = myDictionary("Select All")
        llb_Dahililer_Rapor3_Temizle.Text = myDictionary("Clear All")
        rad_Dahililer_Rapor3_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_Dahililer_Rapor3_YonIc.Text = myDictionary("Incoming")
        rad_Dahililer_Rapor3_YonDis.Text = myDictionary("Outgoing")
        chk_Dahililer_Rapor3_Sehirici.Text = myDictionary("Local")
        chk_Dahililer_Rapor3_Sehirlerarasi.Text = myDictionary("Long Distance")
        chk_Dahililer_Rapor3_Milletlerarasi.Text = myDictionary("International")
        chk_Dahililer_Rapor3_CepTelefonu.Text = myDictionary("Mobile Phone")
        chk_Dahililer_Rapor3_UcretsizServisler.Text = myDictionary("Toll-Free Services")
        chk_Dahililer_Rapor3_ISPServisleri.Text = myDictionary("Internet")
        chk_Dahililer_Rapor3_MesajServisleri.Text = myDictionary("Information Services")
        chk_Dahililer_Rapor3_TelekomServisleri.Text = myDictionary("Operator Services")
        btn_Dahililer_Rapor3_RaporAl.Text = myDictionary("Generate Report")
        ' The extension Rapor4 has the same nine-assignment shape as the user Rapor4.
        grb_Dahililer_Rapor4_TarihAraligi.Text = myDictionary("Date Interval")
        grb_Dahililer_Rapor4_AramaYonu.Text = myDictionary("Call Direction")
        grb_Dahililer_Rapor4_Dahililer.Text = myDictionary("Extensions")
        llb_Dahililer_Rapor4_TumunuSec.Text = myDictionary("Select All")
        llb_Dahililer_Rapor4_Temizle.Text = myDictionary("Clear All")
        rad_Dahililer_Rapor4_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_Dahililer_Rapor4_YonIc.Text = myDictionary("Incoming")
        rad_Dahililer_Rapor4_YonDis.Text = myDictionary("Outgoing")
        btn_Dahililer_Rapor4_RaporAl.Text = myDictionary("Generate Report")

        ' Account code panels follow the same four-panel layout as extensions, with Rapor4 lacking
        ' call type filters.
        grb_KullaniciKodlari_Rapor1_TarihAraligi.Text = myDictionary("Date Interval")
        grb_KullaniciKodlari_Rapor1_AramaYonu.Text = myDictionary("Call Direction")
        grb_KullaniciKodlari_Rapor1_AramaTipi.Text = myDictionary("Call Type")
        ' The list group here uses "Account Codes" without the period, the same entry as the
        ' lbl_LM_ label and the panel Tag.
        grb_KullaniciKodlari_Rapor1_KullaniciKodlari.Text = myDictionary("Account Codes")
        llb_KullaniciKodlari_Rapor1_TumunuSec.Text = myDictionary("Select All")
        llb_KullaniciKodlari_Rapor1_Temizle.Text = myDictionary("Clear All")
        rad_KullaniciKodlari_Rapor1_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_KullaniciKodlari_Rapor1_YonIc.Text = myDictionary("Incoming")
        rad_KullaniciKodlari_Rapor1_YonDis.Text = myDictionary("Outgoing")
        chk_KullaniciKodlari_Rapor1_Sehirici.Text = myDictionary("Local")
        chk_KullaniciKodlari_Rapor1_Sehirlerarasi.Text = myDictionary("Long Distance")
        chk_KullaniciKodlari_Rapor1_Milletlerarasi.Text = myDictionary("International")
        chk_KullaniciKodlari_Rapor1_CepTelefonu.Text = myDictionary("Mobile Phone")
        chk_KullaniciKodlari_Rapor1_UcretsizServisler.Text = myDictionary("Toll-Free Services")
        chk_KullaniciKodlari_Rapor1_ISPServisleri.Text = myDictionary("Internet")
        chk_KullaniciKodlari_Rapor1_MesajServisleri.Text = myDictionary("Information Services")
        chk_KullaniciKodlari_Rapor1_TelekomServisleri.Text = myDictionary("Operator Services")
        btn_KullaniciKodlari_Rapor1_RaporAl.Text = myDictionary("Generate Report")
        grb_KullaniciKodlari_Rapor2_TarihAraligi.Text = myDictionary("Date Interval")
        grb_KullaniciKodlari_Rapor2_AramaYonu.Text = myDictionary("Call Direction")
        grb_KullaniciKodlari_Rapor2_AramaTipi.Text = myDictionary("Call Type")
        grb_KullaniciKodlari_Rapor2_KullaniciKodlari.Text = myDictionary("Account Codes")
        llb_KullaniciKodlari_Rapor2_TumunuSec.Text = myDictionary("Select All")
        llb_KullaniciKodlari_Rapor2_Temizle.Text = myDictionary("Clear All")
        rad_KullaniciKodlari_Rapor2_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_KullaniciKodlari_Rapor2_YonIc.Text = myDictionary("Incoming")
        rad_KullaniciKodlari_Rapor2_YonDis.Text = myDictionary("Outgoing")
        chk_KullaniciKodlari_Rapor2_Sehirici.Text = myDictionary("Local")
        chk_KullaniciKodlari_Rapor2_Sehirlerarasi.Text = myDictionary("Long Distance")
        chk_KullaniciKodlari_Rapor2_Milletlerarasi.Text = myDictionary("International")
        chk_KullaniciKodlari_Rapor2_CepTelefonu.Text = myDictionary("Mobile Phone")
        chk_KullaniciKodlari_Rapor2_UcretsizServisler.Text = myDictionary("Toll-Free Services")
        chk_KullaniciKodlari_Rapor2_ISPServisleri.Text = myDictionary("Internet")
        chk_KullaniciKodlari_Rapor2_MesajServisleri.Text = myDictionary("Information Services")
        chk_KullaniciKodlari_Rapor2_TelekomServisleri.Text = myDictionary("Operator Services")
        btn_KullaniciKodlari_Rapor2_RaporAl.Text = myDictionary("Generate Report")
        grb_KullaniciKodlari_Rapor3_TarihAraligi.Text = myDictionary("Date Interval")
        grb_KullaniciKodlari_Rapor3_AramaYonu.Text = myDictionary("Call Direction")
        grb_KullaniciKodlari_Rapor3_AramaTipi.Text = myDictionary("Call Type")
        grb_KullaniciKodlari_Rapor3_KullaniciKodlari.Text = myDictionary("Account Codes")
        llb_KullaniciKodlari_Rapor3_TumunuSec.Text = myDictionary("Select All")
        llb_KullaniciKodlari_Rapor3_Temizle.Text = myDictionary("Clear All")
        rad_KullaniciKodlari_Rapor3_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_KullaniciKodlari_Rapor3_YonIc.Text = myDictionary("Incoming")
        rad_KullaniciKodlari_Rapor3_YonDis.Text = myDictionary("Outgoing")
        chk_KullaniciKodlari_Rapor3_Sehirici.Text = myDictionary("Local")
        chk_KullaniciKodlari_Rapor3_Sehirlerarasi.Text = myDictionary("Long Distance")
        chk_KullaniciKodlari_Rapor3_Milletlerarasi.Text = myDictionary("International")
        chk_KullaniciKodlari_Rapor3_CepTelefonu.Text = myDictionary("Mobile Phone")
        chk_KullaniciKodlari_Rapor3_UcretsizServisler.Text = myDictionary("Toll-Free Services")
        chk_KullaniciKodlari_Rapor3_ISPServisleri.Text = myDictionary("Internet")
        chk_KullaniciKodlari_Rapor3_MesajServisleri.Text = myDictionary("Information Services")
        chk_KullaniciKodlari_Rapor3_TelekomServisleri.Text = myDictionary("Operator Services")
        btn_KullaniciKodlari_Rapor3_RaporAl.Text = myDictionary("Generate Report")
        ' The account code Rapor4 has the nine-assignment shape shared by every Rapor4 outside
        ' Genel and Departmanlar.
        grb_KullaniciKodlari_Rapor4_TarihAraligi.Text = myDictionary("Date Interval")
        grb_KullaniciKodlari_Rapor4_AramaYonu.Text = myDictionary("Call Direction")
        grb_KullaniciKodlari_Rapor4_KullaniciKodlari.Text = myDictionary("Account Codes")
        llb_KullaniciKodlari_Rapor4_TumunuSec.Text = myDictionary("Select All")
        llb_KullaniciKodlari_Rapor4_Temizle.Text = myDictionary("Clear All")
        rad_KullaniciKodlari_Rapor4_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_KullaniciKodlari_Rapor4_YonIc.Text = myDictionary("Incoming")
        rad_KullaniciKodlari_Rapor4_YonDis.Text = myDictionary("Outgoing")
        btn_KullaniciKodlari_Rapor4_RaporAl.Text = myDictionary("Generate Report")

        ' External line panels follow the same four-panel layout, with Rapor4 lacking call type
        ' filters.
        grb_Hatlar_Rapor1_TarihAraligi.Text = myDictionary("Date Interval")
        grb_Hatlar_Rapor1_AramaYonu.Text = myDictionary("Call Direction")
        grb_Hatlar_Rapor1_AramaTipi.Text = myDictionary("Call Type")
        ' The list group is titled by "External Lines", the same key as the section label.
        grb_Hatlar_Rapor1_Hatlar.Text = myDictionary("External Lines")
        llb_Hatlar_Rapor1_TumunuSec.Text = myDictionary("Select All")
        llb_Hatlar_Rapor1_Temizle.Text = myDictionary("Clear All")
        rad_Hatlar_Rapor1_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_Hatlar_Rapor1_YonIc.Text = myDictionary("Incoming")
        rad_Hatlar_Rapor1_YonDis.Text = myDictionary("Outgoing")
        chk_Hatlar_Rapor1_Sehirici.Text = myDictionary("Local")
        chk_Hatlar_Rapor1_Sehirlerarasi.Text = myDictionary("Long Distance")
        chk_Hatlar_Rapor1_Milletlerarasi.Text = myDictionary("International")
        chk_Hatlar_Rapor1_CepTelefonu.Text = myDictionary("Mobile Phone")
        chk_Hatlar_Rapor1_UcretsizServisler.Text = myDictionary("Toll-Free Services")
        chk_Hatlar_Rapor1_ISPServisleri.Text = myDictionary("Internet")
        chk_Hatlar_Rapor1_MesajServisleri.Text = myDictionary("Information Services")
        chk_Hatlar_Rapor1_TelekomServisleri.Text = myDictionary("Operator Services")
        btn_Hatlar_Rapor1_RaporAl.Text = myDictionary("Generate Report")
        grb_Hatlar_Rapor2_TarihAraligi.Text = myDictionary("Date Interval")
        grb_Hatlar_Rapor2_AramaYonu.Text = myDictionary("Call Direction")
        grb_Hatlar_Rapor2_AramaTipi.Text = myDictionary("Call Type")
        grb_Hatlar_Rapor2_Hatlar.Text = myDictionary("External Lines")
        llb_Hatlar_Rapor2_TumunuSec.Text = myDictionary("Select All")
        llb_Hatlar_Rapor2_Temizle.Text = myDictionary("Clear All")
        rad_Hatlar_Rapor2_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_Hatlar_Rapor2_YonIc.Text = myDictionary("Incoming")
        rad_Hatlar_Rapor2_YonDis.Text = myDictionary("Outgoing")
        chk_Hatlar_Rapor2_Sehirici.Text = myDictionary("Local")
        chk_Hatlar_Rapor2_Sehirlerarasi.Text = myDictionary("Long Distance")
        chk_Hatlar_Rapor2_Milletlerarasi.Text = myDictionary("International")
        chk_Hatlar_Rapor2_CepTelefonu.Text = myDictionary("Mobile Phone")
        chk_Hatlar_Rapor2_UcretsizServisler.Text = myDictionary("Toll-Free Services")
        chk_Hatlar_Rapor2_ISPServisleri.Text = myDictionary("Internet")
        chk_Hatlar_Rapor2_MesajServisleri.Text = myDictionary("Information Services")
        chk_Hatlar_Rapor2_TelekomServisleri.Text = myDictionary("Operator Services")
        btn_Hatlar_Rapor2_RaporAl.Text = myDictionary("Generate Report")
        grb_Hatlar_Rapor3_TarihAraligi.Text = myDictionary("Date Interval")
        grb_Hatlar_Rapor3_AramaYonu.Text = myDictionary("Call Direction")
        grb_Hatlar_Rapor3_AramaTipi.Text = myDictionary("Call Type")
        grb_Hatlar_Rapor3_Hatlar.Text = myDictionary("External Lines")
        llb_Hatlar_Rapor3_TumunuSec.Text = myDictionary("Select All")
        llb_Hatlar_Rapor3_Temizle.Text = myDictionary("Clear All")
        rad_Hatlar_Rapor3_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_Hatlar_Rapor3_YonIc.Text = myDictionary("Incoming")
        rad_Hatlar_Rapor3_YonDis.Text = myDictionary("Outgoing")
        chk_Hatlar_Rapor3_Sehirici.Text = myDictionary("Local")
        chk_Hatlar_Rapor3_Sehirlerarasi.Text = myDictionary("Long Distance")
        chk_Hatlar_Rapor3_Milletlerarasi.Text = myDictionary("International")
        chk_Hatlar_Rapor3_CepTelefonu.Text = myDictionary("Mobile Phone")
        chk_Hatlar_Rapor3_UcretsizServisler.Text = myDictionary("Toll-Free Services")
        chk_Hatlar_Rapor3_ISPServisleri.Text = myDictionary("Internet")
        chk_Hatlar_Rapor3_MesajServisleri.Text = myDictionary("Information Services")
        chk_Hatlar_Rapor3_TelekomServisleri.Text = myDictionary("Operator Services")
        btn_Hatlar_Rapor3_RaporAl.Text = myDictionary("Generate Report")
        ' The external line Rapor4 is the last report panel translated, again with nine
        ' assignments.
        grb_Hatlar_Rapor4_TarihAraligi.Text = myDictionary("Date Interval")
        grb_Hatlar_Rapor4_AramaYonu.Text = myDictionary("Call Direction")
        grb_Hatlar_Rapor4_Hatlar.Text = myDictionary("External Lines")
        llb_Hatlar_Rapor4_TumunuSec.Text = myDictionary("Select All")
        llb_Hatlar_Rapor4_Temizle.Text = myDictionary("Clear All")
        rad_Hatlar_Rapor4_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_Hatlar_Rapor4_YonIc.Text = myDictionary("Incoming")
        rad_Hatlar_Rapor4_YonDis.Text = myDictionary("Outgoing")
        btn_Hatlar_Rapor4_RaporAl.Text = myDictionary("Generate Report")

        ' The report-menu captions get a leading space only, unlike the menu-bar labels, which are
        ' padded on both sides. The loops further down copy this space into the context menus.
        lbl_Genel_SM01.Text = " " & myDictionary("Cost Report")
        ' The Genel section has eleven SM labels, the same count as its eleven report panels
        ' above. For example, a "Cost Report" entry of "Cost Report" becomes " Cost Report" on the
        ' label.
        lbl_Genel_SM02.Text = " " & myDictionary("Duration Report")
        lbl_Genel_SM03.Text = " " & myDictionary("Average Duration Report")
        lbl_Genel_SM04.Text = " " & myDictionary("Call Report - Highest Durations")
        lbl_Genel_SM05.Text = " " & myDictionary("Call Report - Highest Costs")
        lbl_Genel_SM06.Text = " " & myDictionary("External Lines Report")
        lbl_Genel_SM07.Text = " " & myDictionary("Department Report")
        ' "Call Ratios By Call Type" sits at SM08 here, but at SM06 for departments and SM04 for
        ' the other four sections, so its position differs from section to section.
        lbl_Genel_SM08.Text = " " & myDictionary("Call Ratios By Call Type")
        lbl_Genel_SM09.Text = " " & myDictionary("Long Distance Calls Summary")
        lbl_Genel_SM10.Text = " " & myDictionary("International Calls Summary")
        lbl_Genel_SM11.Text = " " & myDictionary("Brief Report")

        ' Departments have six SM labels, matching report panels Rapor1 to Rapor6.
        lbl_Departmanlar_SM01.Text = " " & myDictionary("Cost Report")
        lbl_Departmanlar_SM02.Text = " " & myDictionary("Duration Report")
        lbl_Departmanlar_SM03.Text = " " & myDictionary("Average Duration Report")
        lbl_Departmanlar_SM04.Text = " " & myDictionary("Call Report - Highest Durations")
        lbl_Departmanlar_SM05.Text = " " & myDictionary("Call Report - Highest Costs")
        lbl_Departmanlar_SM06.Text = " " & myDictionary("Call Ratios By Call Type")

        ' Users, extensions, account codes and external lines each have four SM labels, matching
        ' their four report panels.
        lbl_Kullanicilar_SM01.Text = " " & myDictionary("Cost Report")
        lbl_Kullanicilar_SM02.Text = " " & myDictionary("Duration Report")
        lbl_Kullanicilar_SM03.Text = " " & myDictionary("Average Duration Report")
        lbl_Kullanicilar_SM04.Text = " " & myDictionary("Call Ratios By Call Type")

        lbl_Dahililer_SM01.Text = " " & myDictionary("Cost Report")
        lbl_Dahililer_SM02.Text = " " & myDictionary("Duration Report")
        lbl_Dahililer_SM03.Text = " " & myDictionary("Average Duration Report")
        lbl_Dahililer_SM04.Text = " " & myDictionary("Call Ratios By Call Type")

        lbl_KullaniciKodlari_SM01.Text = " " & myDictionary("Cost Report")
        lbl_KullaniciKodlari_SM02.Text = " " & myDictionary("Duration Report")
        lbl_KullaniciKodlari_SM03.Text = " " & myDictionary("Average Duration Report")
        lbl_KullaniciKodlari_SM04.Text = " " & myDictionary("Call Ratios By Call Type")

        lbl_Hatlar_SM01.Text = " " & myDictionary("Cost Report")
        lbl_Hatlar_SM02.Text = " " & myDictionary("Duration Report")
        lbl_Hatlar_SM03.Text = " " & myDictionary("Average Duration Report")
        lbl_Hatlar_SM04.Text = " " & myDictionary("Call Ratios By Call Type")

        ' One counter serves all six loops below. Each For statement resets it to 1, so nothing
        ' carries over from one loop to the next.
        Dim i As Integer

        ' These loops copy captions from the slide-menu labels set just above, so they must stay
        ' after the SM label assignments. Moved earlier, the context menus would keep the previous
        ' language. The collections are 1-based and MenuItems is 0-based, hence i - 1. Each
        ' context menu needs at least as many items as its collection has entries, or MenuItems(i
        ' - 1) throws. An empty collection leaves the menu untouched. The copied text includes the
        ' leading space added to the labels.
        For i = 1 To colSlideMenu_Genel.Count
            ' Indexing the Collection by an Integer is 1-based. CType throws InvalidCastException
            ' if an entry is not a clsSlideMenu, and that stops the method. For example, a
            ' collection of 11 entries writes MenuItems(0) to MenuItems(10), so ctm_Genel_Rapor
            ' needs at least 11 items.
            ctm_Genel_Rapor.MenuItems(i - 1).Text = CType(colSlideMenu_Genel(i), clsSlideMenu).label.Text
        Next i

        ' Same pattern for departments: collection entry i feeds context-menu item i - 1, and the
        ' menu must hold at least Count items.
        For i = 1 To colSlideMenu_Departmanlar.Count
            ' Only items 0 to Count - 1 are written. With 6 entries, items 0 to 5 change, and any
            ' item past 5 keeps its previous text.
            ctm_Departmanlar_Rapor.MenuItems(i - 1).Text = CType(colSlideMenu_Departmanlar(i), clsSlideMenu).label.Text
        Next i

        ' Same pattern for users: entry i goes to item i - 1, and the menu must hold at least
        ' Count items.
        For i = 1 To colSlideMenu_Kullanicilar.Count
            ' With 4 entries, i runs 1 to 4 and fills items 0 to 3 of ctm_Kullanicilar_Rapor.
            ctm_Kullanicilar_Rapor.MenuItems(i - 1).Text = CType(colSlideMenu_Kullanicilar(i), clsSlideMenu).label.Text
        Next i

        ' Same pattern for extensions: entry i goes to item i - 1, and the menu must hold at least
        ' Count items.
        For i = 1 To colSlideMenu_Dahililer.Count
            ' The caption of each context-menu item comes from the label object held in the
            ' collection, not from a dictionary lookup, so no key for it appears here.
            ctm_Dahililer_Rapor.MenuItems(i - 1).Text = CType(colSlideMenu_Dahililer(i), clsSlideMenu).label.Text
        Next i

        ' Same pattern for account codes: entry i goes to item i - 1, and the menu must hold at
        ' least Count items.
        For i = 1 To colSlideMenu_KullaniciKodlari.Count
            ' If an entry's label holds text from an earlier language, that text is what gets
            ' copied, because the loop reads whatever the label shows right now.
            ctm_KullaniciKodlari_Rapor.MenuItems(i - 1).Text = CType(colSlideMenu_KullaniciKodlari(i), clsSlideMenu).label.Text
        Next i

        ' Same pattern for external lines: entry i goes to item i - 1, and the menu must hold at
        ' least Count items.
        For i = 1 To colSlideMenu_Hatlar.Count
            ' This is the last of the six copy loops. Nothing after it reads the SM labels.
            ctm_Hatlar_Rapor.MenuItems(i - 1).Text = CType(colSlideMenu_Hatlar(i), clsSlideMenu).label.Text
        Next i

        ' The tab label uses "Search", while the search button further down uses the separate key
        ' "Search#", so the tab and the button can carry different wording.
        lbl_Rehber_Tab_Listele.Text = myDictionary("List")
        lbl_Rehber_Tab_YeniKayit.Text = myDictionary("New Entry")
        lbl_Rehber_Tab_Arama.Text = myDictionary("Search")

        ' The colon is appended in code, so dictionary entries for these field labels hold the
        ' bare word.
        lbl_Rehber_Arama_Isim.Text = myDictionary("First Name") & ":"
        ' The phone field label uses the key "Phone", while the list columns below use
        ' "Phonenumber". These are two dictionary entries, and the label adds its colon while the
        ' columns do not.
        lbl_Rehber_Arama_Soyad.Text = myDictionary("Last Name") & ":"
        lbl_Rehber_Arama_Sirket.Text = myDictionary("Company") & ":"
        lbl_Rehber_Arama_Telefon.Text = myDictionary("Phone") & ":"

        ' Columns are addressed by position, so both list views must keep first name, last name,
        ' company and phone number in columns 0 to 3. A column moved in the designer would receive
        ' the wrong heading.
        lsv_Rehber_Liste.Columns(0).Text = myDictionary("First Name")
        ' Writing Columns(3) needs lsv_Rehber_Liste to have at least four columns. With fewer, the
        ' index is out of range and the rest of the method does not run.
        lsv_Rehber_Liste.Columns(1).Text = myDictionary("Last Name")
        lsv_Rehber_Liste.Columns(2).Text = myDictionary("Company")
        lsv_Rehber_Liste.Columns(3).Text = myDictionary("Phonenumber")

        ' The search results list uses the same four keys as lsv_Rehber_Liste, so both lists
        ' always show identical headings.
        lsv_Rehber_Arama.Columns(0).Text = myDictionary("First Name")
        lsv_Rehber_Arama.Columns(1).Text = myDictionary("Last Name")
        lsv_Rehber_Arama.Columns(2).Text = myDictionary("Company")
        lsv_Rehber_Arama.Columns(3).Text = myDictionary("Phonenumber")

        ' The three search-by radios reuse the field keys without the colon that the field labels
        ' get. "And" and "Or" are the only connector keys in this method.
        rad_Rehber_SearchByIsim.Text = myDictionary("First Name")
        rad_Rehber_SearchBySoyad.Text = myDictionary("Last Name")
        rad_Rehber_SearchBySirket.Text = myDictionary("Company")
        rad_Rehber_Arama_Ve.Text = myDictionary("And")
        rad_Rehber_Arama_Veya.Text = myDictionary("Or")

        ' "Search#" is its own key; the # is part of the key string, not added to the button text
        ' by this code.
        btn_Rehber_Arama_AramaYap.Text = myDictionary("Search#")
        ' "Edit" and "Delete" each serve three controls: a button on the search pane, a button on
        ' the list pane, and the mni_Edit or mni_Delete menu item.
        btn_Rehber_Arama_Degistir.Text = myDictionary("Edit")
        btn_Rehber_Arama_Sil.Text = myDictionary("Delete")
        ' "Import From Excel" and "Save" are used only once in this method.
        btn_Rehber_ExceldenAl.Text = myDictionary("Import From Excel")
        btn_Rehber_Kaydet.Text = myDictionary("Save")
        btn_Rehber_Liste_Degistir.Text = myDictionary("Edit")
        btn_Rehber_Liste_Sil.Text = myDictionary("Delete")

        ' This turns the escaped &lt; and &gt; in the three grid header entries into literal angle
        ' brackets. The result is written back into myDictionary itself, so every later reader of
        ' these keys sees the decoded text. Only these two entities are decoded; any other escape
        ' stays as stored. A second run finds nothing left to replace, e.g. "&lt;10 min" becomes
        ' "<10 min" on the first call and stays that way.
        myDictionary.Item("GridHeader1") = CStr(myDictionary("GridHeader1")).Replace("&lt;", "<").Replace("&gt;", ">")
        ' The Replace calls run in sequence, first &lt; and then &gt;; neither replacement
        ' produces the other's pattern, so the order does not change the result. For example,
        ' "&lt;5 &gt;2" becomes "<5 >2". CStr turns the stored value into a String before Replace
        ' is called.
        myDictionary.Item("GridHeader2") = CStr(myDictionary("GridHeader2")).Replace("&lt;", "<").Replace("&gt;", ">")
        ' GridHeader3 gets the same two replacements. Any further grid header entry would need its
        ' own line to be decoded.
        myDictionary.Item("GridHeader3") = CStr(myDictionary("GridHeader3")).Replace("&lt;", "<").Replace("&gt;", ">")
        ' Only the first visible panel decides the section title, checked in the order help,
        ' schedule, prefix. If none of the three is visible, the label keeps whatever text it had,
        ' which may still be in the previous language.
        If pnl_OperatorEditor_Yardim.Visible = True Then
            ' "TabHelp", "TabSchedule" and "TabPrefix" are identifier-style keys, unlike the
            ' readable-phrase keys used in most of this method, so they have to match the
            ' dictionary spelling exactly.
            lbl_OperatorEditor_Bolum.Text = myDictionary("TabHelp")
        ElseIf pnl_OperatorEditor_Takvim.Visible = True Then
            lbl_OperatorEditor_Bolum.Text = myDictionary("TabSchedule")
        ElseIf pnl_OperatorEditor_Yonler.Visible = True Then
            lbl_OperatorEditor_Bolum.Text = myDictionary("TabPrefix")
        End If

        ' "Operators" also labels lbl_LM_Telekomlar, lbl_TM_Telekomlar and the pnl_Telekomlar Tag,
        ' so this caption always matches them.
        lbl_OperatorEditor_Operatorler.Text = myDictionary("Operators")
        ' VB string literals have no escapes, so "\n" here is the two characters backslash and n
        ' as stored in the dictionary text. Each occurrence is replaced with a CR LF pair, e.g.
        ' "Select a row\nthen press Apply" shows on two lines. Only this label gets the
        ' conversion; the other entries are assigned as stored, so a "\n" in them would appear
        ' literally.
        lblHelpText.Text = CStr(myDictionary("HelpText")).Replace("\n", vbCrLf)
        ' InsertHelp is assigned as stored, without the "\n" conversion applied to HelpText on the
        ' line above.
        lblInsertHelp.Text = myDictionary("InsertHelp")
        ' The four button captions use Button-prefixed keys, so cmdSave's key "ButtonSave" is a
        ' separate entry from "Save", which labels btn_Rehber_Kaydet.
        cmdApply.Text = myDictionary("ButtonApply")
        cmdDeleteAll.Text = myDictionary("ButtonDeleteAll")
        cmdInsert.Text = myDictionary("ButtonInsertNewRow")
        cmdSave.Text = myDictionary("ButtonSave")
        ' chkContinuous gets its Text under the "Continuous" key, with no tooltip.
        chkContinuous.Text = myDictionary("Continuous")

        ' The mni_ items are addressed by their own names rather than by position, so reordering
        ' them in their menu does not change which caption each one receives.
        mni_New.Text = myDictionary("New")
        mni_New_NewOperator.Text = myDictionary("NewOperator")
        mni_New_NewTariff.Text = myDictionary("NewTariff")
        mni_New_NewPrefix.Text = myDictionary("NewPrefix")
        mni_Delete.Text = myDictionary("Delete")
        mni_Edit.Text = myDictionary("Edit")
        ' mni_AddNewRow uses "InsertRow", a separate entry from "ButtonInsertNewRow" on cmdInsert,
        ' so the menu item and the button can read differently.
        mni_AddNewRow.Text = myDictionary("InsertRow")
        ' The filter has the form "description|pattern", so the translated description must not
        ' contain a "|". An odd number of parts makes OpenFileDialog reject the filter with an
        ' ArgumentException. Only *.xls files are offered.
        ofd_ExcelFileSelector.Filter = myDictionary("Microsoft Excel Files") & " (*.xls)|*.xls"
        ' The dialog title is set here together with the filter, so both follow the language in
        ' effect the last time this method ran.
        ofd_ExcelFileSelector.Title = myDictionary("Select Excel File")

        ' The operator selector control applies its own captions through its SetLanguage. It is
        ' called last, after the GridHeader entries in myDictionary have been rewritten above.
        OperatorSecici1.SetLanguage()

    End Sub
#End Region
End Class
