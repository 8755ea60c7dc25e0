Option Strict On
Option Explicit On


Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '<summary>
        '  Vrací zobrazení ukládané v mezipaměti používané touto třídou.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Sázkař.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '<summary>
        '  Použije aktuální vlákno aktuálnosti ke všem překladům prostředků, které používají tuto
        '  silně zadanou třídu prostředků.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný prostředek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný prostředek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _Exit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Exit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný prostředek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Alert_02_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Alert 02_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný prostředek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Alert_04_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Alert 04_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný prostředek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property App_39_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("App 39_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný prostředek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Ball0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ball0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný prostředek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property CFL_Icons0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CFL_Icons0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný prostředek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property dalsi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dalsi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný prostředek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property documents_white_edit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("documents_white_edit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný prostředek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property documents_white_edit1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("documents_white_edit1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný prostředek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property documents_yellow_edit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("documents_yellow_edit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný prostředek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property files_text() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("files_text", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný prostředek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property flag_czech_republic32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flag_czech_republic32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný prostředek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Help() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Help", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný prostředek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ICO_cesky1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICO_cesky1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný prostředek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ico2703() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ico2703", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný prostředek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ico710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ico710", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný prostředek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property live() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("live", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný prostředek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property novy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("novy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný prostředek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property posledni() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("posledni", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný prostředek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property pozadi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pozadi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný prostředek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property pozadi1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pozadi1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný prostředek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property pozadiPrevodKurzu() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pozadiPrevodKurzu", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný prostředek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property predchozi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("predchozi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný prostředek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property prvni() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("prvni", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný prostředek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property sazkar_1_20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sazkar.1.20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný prostředek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property sazkar_1_30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sazkar.1.30", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný prostředek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property smenaZacatek() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("smenaZacatek", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný řetězec.
        '</summary>
        Friend ReadOnly Property Text_Dvojtip_CZ() As String
            Get
                Return ResourceManager.GetString("Text_Dvojtip_CZ", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný řetězec.
        '</summary>
        Friend ReadOnly Property Text_Moneyline() As String
            Get
                Return ResourceManager.GetString("Text_Moneyline", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný řetězec.
        '</summary>
        Friend ReadOnly Property Text_PrevodKurzu_CZ_txt() As String
            Get
                Return ResourceManager.GetString("Text_PrevodKurzu_CZ.txt", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný řetězec.
        '</summary>
        Friend ReadOnly Property Text_PrevodKurzu_EN_txt() As String
            Get
                Return ResourceManager.GetString("Text_PrevodKurzu_EN.txt", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný řetězec.
        '</summary>
        Friend ReadOnly Property Text_PrumernyKurz() As String
            Get
                Return ResourceManager.GetString("Text_PrumernyKurz", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný řetězec.
        '</summary>
        Friend ReadOnly Property Text_Surebet_CZ() As String
            Get
                Return ResourceManager.GetString("Text_Surebet_CZ", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný řetězec.
        '</summary>
        Friend ReadOnly Property Text_Surebet_EN() As String
            Get
                Return ResourceManager.GetString("Text_Surebet_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný řetězec.
        '</summary>
        Friend ReadOnly Property Text_Valuebet_CZ() As String
            Get
                Return ResourceManager.GetString("Text_Valuebet_CZ", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný řetězec.
        '</summary>
        Friend ReadOnly Property Text_Valuebet_EN() As String
            Get
                Return ResourceManager.GetString("Text_Valuebet_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá zlokalizovaný prostředek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ulozit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ulozit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
