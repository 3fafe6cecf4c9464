Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Plná verze")>  _
        Public ReadOnly Property FullVersion() As String
            Get
                Return CType(Me("FullVersion"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Registruj")>  _
        Public ReadOnly Property Register() As String
            Get
                Return CType(Me("Register"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Licenční soubor")>  _
        Public ReadOnly Property LicenceFile() As String
            Get
                Return CType(Me("LicenceFile"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Odešlete Vendor a.s.k aktivaci na e-mail support@vendor.example.")>  _
        Public ReadOnly Property msg_LicenceSend1() As String
            Get
                Return CType(Me("msg_LicenceSend1"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Děkujeme")>  _
        Public ReadOnly Property msg_LicenceSend2() As String
            Get
                Return CType(Me("msg_LicenceSend2"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Cesta k licenčnímu souboru nebyla nalezena")>  _
        Public ReadOnly Property msg_LicenceFileNotFound() As String
            Get
                Return CType(Me("msg_LicenceFileNotFound"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Toto poe nesmí být prázdné")>  _
        Public ReadOnly Property msg_EmptyTextBox() As String
            Get
                Return CType(Me("msg_EmptyTextBox"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Neplatná e-mailová adresa")>  _
        Public ReadOnly Property msg_InvalidEmail() As String
            Get
                Return CType(Me("msg_InvalidEmail"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Nepatné telefonní číslo")>  _
        Public ReadOnly Property msg_InvalidPhone() As String
            Get
                Return CType(Me("msg_InvalidPhone"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Jméno")>  _
        Public ReadOnly Property ui_FirstName() As String
            Get
                Return CType(Me("ui_FirstName"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Příjmení")>  _
        Public ReadOnly Property ui_LastName() As String
            Get
                Return CType(Me("ui_LastName"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Telefon")>  _
        Public ReadOnly Property ui_Phone() As String
            Get
                Return CType(Me("ui_Phone"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("e-mail")>  _
        Public ReadOnly Property ui_Email() As String
            Get
                Return CType(Me("ui_Email"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Společnost")>  _
        Public ReadOnly Property ui_Company() As String
            Get
                Return CType(Me("ui_Company"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Adresa")>  _
        Public ReadOnly Property ui_Address() As String
            Get
                Return CType(Me("ui_Address"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Město")>  _
        Public ReadOnly Property ui_City() As String
            Get
                Return CType(Me("ui_City"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Licenční soubor byl vytvořen")>  _
        Public ReadOnly Property msg_LicenceFileCreated() As String
            Get
                Return CType(Me("msg_LicenceFileCreated"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Kliknutím na OK vytvoříte nový licenční soubor")>  _
        Public ReadOnly Property msg_CreateLicenceFile() As String
            Get
                Return CType(Me("msg_CreateLicenceFile"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Násypka")>  _
        Public ReadOnly Property Chute() As String
            Get
                Return CType(Me("Chute"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property Setting() As String
            Get
                Return CType(Me("Setting"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Zavřít")>  _
        Public Property Close() As String
            Get
                Return CType(Me("Close"),String)
            End Get
            Set
                Me("Close") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Trial")>  _
        Public Property Trial() As String
            Get
                Return CType(Me("Trial"),String)
            End Get
            Set
                Me("Trial") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Nesouhlasím")>  _
        Public Property Reject() As String
            Get
                Return CType(Me("Reject"),String)
            End Get
            Set
                Me("Reject") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Licenční smlouva")>  _
        Public Property LicenceTitle() As String
            Get
                Return CType(Me("LicenceTitle"),String)
            End Get
            Set
                Me("LicenceTitle") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Souhlasím")>  _
        Public Property Accept() As String
            Get
                Return CType(Me("Accept"),String)
            End Get
            Set
                Me("Accept") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Válcová roura Y")>  _
        Public Property CylY() As String
            Get
                Return CType(Me("CylY"),String)
            End Get
            Set
                Me("CylY") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Válec - Obdélník")>  _
        Public Property CylSqr() As String
            Get
                Return CType(Me("CylSqr"),String)
            End Get
            Set
                Me("CylSqr") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Koleno")>  _
        Public Property Elbow() As String
            Get
                Return CType(Me("Elbow"),String)
            End Get
            Set
                Me("Elbow") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Kompenzátor")>  _
        Public Property Comp() As String
            Get
                Return CType(Me("Comp"),String)
            End Get
            Set
                Me("Comp") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Válec - Válec")>  _
        Public Property CylCyl() As String
            Get
                Return CType(Me("CylCyl"),String)
            End Get
            Set
                Me("CylCyl") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Obdélník - Válec")>  _
        Public Property SqrCyl() As String
            Get
                Return CType(Me("SqrCyl"),String)
            End Get
            Set
                Me("SqrCyl") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Obdélník - Obdélník")>  _
        Public Property SqrSqr() As String
            Get
                Return CType(Me("SqrSqr"),String)
            End Get
            Set
                Me("SqrSqr") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Obdélník - Kruh")>  _
        Public Property SqareCircle() As String
            Get
                Return CType(Me("SqareCircle"),String)
            End Get
            Set
                Me("SqareCircle") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Kužel - přímý")>  _
        Public Property ConeDir() As String
            Get
                Return CType(Me("ConeDir"),String)
            End Get
            Set
                Me("ConeDir") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Kužel - zkosený")>  _
        Public Property ConeCom() As String
            Get
                Return CType(Me("ConeCom"),String)
            End Get
            Set
                Me("ConeCom") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Kužel - Válec")>  _
        Public Property ConeCyl() As String
            Get
                Return CType(Me("ConeCyl"),String)
            End Get
            Set
                Me("ConeCyl") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Nastavení stylu plechu")>  _
        Public Property SheetMetalStyleSetting() As String
            Get
                Return CType(Me("SheetMetalStyleSetting"),String)
            End Get
            Set
                Me("SheetMetalStyleSetting") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Nastavení šablony názvu souboru")>  _
        Public Property FilenameTemplate() As String
            Get
                Return CType(Me("FilenameTemplate"),String)
            End Get
            Set
                Me("FilenameTemplate") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("O aplikaci")>  _
        Public Property About() As String
            Get
                Return CType(Me("About"),String)
            End Get
            Set
                Me("About") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Sheet metal parts")>  _
        Public Property MainTitle() As String
            Get
                Return CType(Me("MainTitle"),String)
            End Get
            Set
                Me("MainTitle") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Nápověda")>  _
        Public Property Help() As String
            Get
                Return CType(Me("Help"),String)
            End Get
            Set
                Me("Help") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Náhled názvu souboru")>  _
        Public Property FileNamePreview() As String
            Get
                Return CType(Me("FileNamePreview"),String)
            End Get
            Set
                Me("FileNamePreview") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Po dokončení uzavřít dialog")>  _
        Public Property CloseAfterFinish() As String
            Get
                Return CType(Me("CloseAfterFinish"),String)
            End Get
            Set
                Me("CloseAfterFinish") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Počet číslic")>  _
        Public Property CounterLenght() As String
            Get
                Return CType(Me("CounterLenght"),String)
            End Get
            Set
                Me("CounterLenght") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Použít počítadlo")>  _
        Public Property UseCounter() As String
            Get
                Return CType(Me("UseCounter"),String)
            End Get
            Set
                Me("UseCounter") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Předpona počítadla")>  _
        Public Property CounterPrefix() As String
            Get
                Return CType(Me("CounterPrefix"),String)
            End Get
            Set
                Me("CounterPrefix") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Přípona počítadla")>  _
        Public Property CounterSuffix() As String
            Get
                Return CType(Me("CounterSuffix"),String)
            End Get
            Set
                Me("CounterSuffix") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Materiál")>  _
        Public Property Material() As String
            Get
                Return CType(Me("Material"),String)
            End Get
            Set
                Me("Material") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Poloměr ohybu")>  _
        Public Property Radius() As String
            Get
                Return CType(Me("Radius"),String)
            End Get
            Set
                Me("Radius") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("K-Faktor")>  _
        Public Property KFactor() As String
            Get
                Return CType(Me("KFactor"),String)
            End Get
            Set
                Me("KFactor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Metoda rozvinu")>  _
        Public Property UnfoldMethod() As String
            Get
                Return CType(Me("UnfoldMethod"),String)
            End Get
            Set
                Me("UnfoldMethod") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Tloušťka")>  _
        Public Property Thickness() As String
            Get
                Return CType(Me("Thickness"),String)
            End Get
            Set
                Me("Thickness") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Styl plechu")>  _
        Public Property SheetMetalStyle() As String
            Get
                Return CType(Me("SheetMetalStyle"),String)
            End Get
            Set
                Me("SheetMetalStyle") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Vytvořit")>  _
        Public Property Create() As String
            Get
                Return CType(Me("Create"),String)
            End Get
            Set
                Me("Create") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Uložit plechový díl")>  _
        Public Property PartFileDia() As String
            Get
                Return CType(Me("PartFileDia"),String)
            End Get
            Set
                Me("PartFileDia") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Uložit plechovou sestavu")>  _
        Public Property ASMPileDia() As String
            Get
                Return CType(Me("ASMPileDia"),String)
            End Get
            Set
                Me("ASMPileDia") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Musí být otevřen plechový díl." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))>  _
        Public Property Msg_01() As String
            Get
                Return CType(Me("Msg_01"),String)
            End Get
            Set
                Me("Msg_01") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Aktuální dokument není uložen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))>  _
        Public Property Msg_02() As String
            Get
                Return CType(Me("Msg_02"),String)
            End Get
            Set
                Me("Msg_02") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Zadej kladné číslo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))>  _
        Public Property Msg_03() As String
            Get
                Return CType(Me("Msg_03"),String)
            End Get
            Set
                Me("Msg_03") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Musí být otevřena sestava." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))>  _
        Public Property Msg_04() As String
            Get
                Return CType(Me("Msg_04"),String)
            End Get
            Set
                Me("Msg_04") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Uložení modelu hlavní trubky" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))>  _
        Public Property Msg_05() As String
            Get
                Return CType(Me("Msg_05"),String)
            End Get
            Set
                Me("Msg_05") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Uloženi modelu odbočky" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))>  _
        Public Property Msg_06() As String
            Get
                Return CType(Me("Msg_06"),String)
            End Get
            Set
                Me("Msg_06") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Uloženi modelu podsestavy" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))>  _
        Public Property Msg_07() As String
            Get
                Return CType(Me("Msg_07"),String)
            End Get
            Set
                Me("Msg_07") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Zpracování segmentu" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))>  _
        Public Property Msg_08() As String
            Get
                Return CType(Me("Msg_08"),String)
            End Get
            Set
                Me("Msg_08") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Uloženi modelu segmentu kompenzatoru" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))>  _
        Public Property Msg_09() As String
            Get
                Return CType(Me("Msg_09"),String)
            End Get
            Set
                Me("Msg_09") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Uložení modelu spodní trubky" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))>  _
        Public Property Msg_10() As String
            Get
                Return CType(Me("Msg_10"),String)
            End Get
            Set
                Me("Msg_10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Uložení modelu přední trubky" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))>  _
        Public Property Msg_11() As String
            Get
                Return CType(Me("Msg_11"),String)
            End Get
            Set
                Me("Msg_11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Uložení modelu zadní trubky" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))>  _
        Public Property Msg_12() As String
            Get
                Return CType(Me("Msg_12"),String)
            End Get
            Set
                Me("Msg_12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Spustí nástroj pro tvorbu plechových dílů a sestav." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))>  _
        Public Property Msg_13() As String
            Get
                Return CType(Me("Msg_13"),String)
            End Get
            Set
                Me("Msg_13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Aktuální dokument není sestava. Aplikace bude ukončena")>  _
        Public Property Msg_14() As String
            Get
                Return CType(Me("Msg_14"),String)
            End Get
            Set
                Me("Msg_14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Zvyšte počet segmentů")>  _
        Public Property Msg_15() As String
            Get
                Return CType(Me("Msg_15"),String)
            End Get
            Set
                Me("Msg_15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("C:\Program Files\Autodesk\Inventor 2009\Design Data\Sheet Metal Parts\Templates\")>  _
        Public Property TemplatePath() As String
            Get
                Return CType(Me("TemplatePath"),String)
            End Get
            Set
                Me("TemplatePath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("PLECHOVY_DIL-")>  _
        Public Property FileNamePrefix() As String
            Get
                Return CType(Me("FileNamePrefix"),String)
            End Get
            Set
                Me("FileNamePrefix") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-A")>  _
        Public Property FileNameSuffix() As String
            Get
                Return CType(Me("FileNameSuffix"),String)
            End Get
            Set
                Me("FileNameSuffix") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property FileNameCunter() As String
            Get
                Return CType(Me("FileNameCunter"),String)
            End Get
            Set
                Me("FileNameCunter") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("C:\Program Files\Autodesk\Inventor 2009\Design Data\Sheet Metal Parts\")>  _
        Public Property AppPath() As String
            Get
                Return CType(Me("AppPath"),String)
            End Get
            Set
                Me("AppPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Vytvořit licenční soubor")>  _
        Public Property CreateLicenceFile() As String
            Get
                Return CType(Me("CreateLicenceFile"),String)
            End Get
            Set
                Me("CreateLicenceFile") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Zadaná kombinace parametrů může vést k nekonzistentnímu výsledku." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Přejete si pokračovat?"""& _ 
            "")>  _
        Public Property Msg_16() As String
            Get
                Return CType(Me("Msg_16"),String)
            End Get
            Set
                Me("Msg_16") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.SheetMetalParts.My.MySettings
            Get
                Return Global.SheetMetalParts.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
