Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager
        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Minezo.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property addition2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("addition2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aerzte() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("aerzte", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property application_home() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("application_home", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property arrow_refresh() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("arrow_refresh", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ausrufezeichen() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ausrufezeichen", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property barcodescannerKlein() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("barcodescannerKlein", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property barcodescannerKlein1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("barcodescannerKlein1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property beginning1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("beginning1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property beginning2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("beginning2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bullet_bulb_on() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bullet_bulb_on", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bullet_delete() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bullet_delete", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bullet_error() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bullet_error", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property card_chip_gold() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("card_chip_gold", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cash_register_right() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cash_register_right", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property category_item_select() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("category_item_select", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property check_box() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("check_box", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property close47() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("close47", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property controls1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("controls1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property controls2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("controls2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property copy() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("copy", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cross() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cross", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property database_gear() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("database_gear", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property date_magnify() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("date_magnify", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property datenstellen() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("datenstellen", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property document_inspect() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("document_inspect", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property document_layout() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("document_layout", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property done() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("done", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property download() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("download", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property edit26() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("edit26", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property exit13() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("exit13", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property file_extension_jpeg() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("file_extension_jpeg", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property file_extension_pdf() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("file_extension_pdf", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property file_extension_rtf() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("file_extension_rtf", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property filter() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("filter", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property filter_clear() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("filter_clear", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property filter_reapply() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("filter_reapply", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property folder_database() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("folder_database", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property folder_explorer() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("folder_explorer", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property getting_started_wizard() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("getting_started_wizard", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property help() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("help", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hmv13() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("hmv13", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hmv13_klein() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("hmv13_klein", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hmv141() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("hmv141", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hmv14_klein() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("hmv14_klein", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hmv181() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("hmv181", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hmv18_klein() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("hmv18_klein", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hmv18_mit_pfeil_Kopie() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("hmv18_mit_pfeil_Kopie", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hmvPr() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("hmvPr", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hmvPr_klein() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("hmvPr_klein", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hmvdguv() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("hmvdguv", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hmvdguv_klein() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("hmvdguv_klein", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hruler() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("hruler", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icd10_1616() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icd10_1616", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property information() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("information", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kalender() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kalender", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kassen() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kassen", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property key() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("key", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kodat() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kodat", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property link_add() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("link_add", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lizenz() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("lizenz", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logo() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("logo", resourceCulture), System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property logo_klein_140x131() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("logo_klein_140x131", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logo_klein_200x188() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("logo_klein_200x188", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logo_vollstaendig() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("logo_vollstaendig", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mail_red_klein_Ebene_1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mail_red_klein_Ebene_1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property minus25() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("minus25", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property missouri() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("missouri", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property msn_messenger() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("msn_messenger", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mysql_wizard() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mysql_wizard", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property note_delete() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("note_delete", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property patienten() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("patienten", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property patienten_klein() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("patienten_klein", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property praxis() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("praxis", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property printer() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("printer", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property printer70() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("printer70", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property printer_config() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("printer_config", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property questions1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("questions1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property receipt_invoice() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("receipt_invoice", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property resourcen() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("resourcen", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rezepte() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rezepte", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property scanner() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("scanner", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property scanner_working() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("scanner_working", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property script() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("script", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property script_binary() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("script_binary", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property shopping156() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("shopping156", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property table_export() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("table_export", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property table_import() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("table_import", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property table_lightning() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("table_lightning", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property text_document() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("text_document", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property text_large_cap() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("text_large_cap", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tick_button() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tick_button", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property toggle_expand() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("toggle_expand", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property user_edit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("user_edit", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property user_gray() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("user_gray", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property user_lock() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("user_lock", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property user_logout() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("user_logout", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property v_saetze() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("v_saetze", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vcard_edit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("vcard_edit", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wrench() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("wrench", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

    End Module
End Namespace
