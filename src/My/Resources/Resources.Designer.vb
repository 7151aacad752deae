Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("RESRAD_OFFSITE_3_1.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property AL_BIRMINGHAM() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("AL_BIRMINGHAM", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property AL_HUNTSVILLE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("AL_HUNTSVILLE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property AL_MOBILE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("AL_MOBILE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property AL_MONTGOMERY() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("AL_MONTGOMERY", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property AR_ELDORADO() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("AR_ELDORADO", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property AR_LITTLE_ROCK() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("AR_LITTLE_ROCK", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property AR_TEXARKANA() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("AR_TEXARKANA", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property AreaFactors() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("AreaFactors", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property asycfilt() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("asycfilt", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property AZ_PHOENIX() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("AZ_PHOENIX", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property AZ_PRESCOTT() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("AZ_PRESCOTT", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property AZ_WINSLOW() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("AZ_WINSLOW", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property AZ_YUMA() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("AZ_YUMA", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Buttdrw() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Buttdrw", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Buttfish() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Buttfish", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Buttgrnd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Buttgrnd", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Buttinh() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Buttinh", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Buttmeat() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Buttmeat", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Buttmilk() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Buttmilk", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Buttndrw() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Buttndrw", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Buttnfis() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Buttnfis", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Buttngrn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Buttngrn", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Buttninh() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Buttninh", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Buttnmea() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Buttnmea", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Buttnmil() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Buttnmil", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Buttnpln() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Buttnpln", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Buttnrad() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Buttnrad", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Buttnsoi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Buttnsoi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Buttplnt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Buttplnt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Buttrad() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Buttrad", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Buttsoil() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Buttsoil", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property CA_FRESNO() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("CA_FRESNO", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property CA_HOLLYWOOD_BURBANK() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("CA_HOLLYWOOD_BURBANK", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property CA_LONG_BEACH() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("CA_LONG_BEACH", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property CA_LOS_ANGELES() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("CA_LOS_ANGELES", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property CA_OAKLAND() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("CA_OAKLAND", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property CA_RED_BLUFF() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("CA_RED_BLUFF", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property CA_SACRAMENTO() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("CA_SACRAMENTO", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property CA_SAN_DIEGO() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("CA_SAN_DIEGO", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property CA_SAN_FRANCISCO() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("CA_SAN_FRANCISCO", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property CA_SANTA_BARBARA() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("CA_SANTA_BARBARA", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property CA_SANTA_MARIA() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("CA_SANTA_MARIA", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property CA_TRAVIS() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("CA_TRAVIS", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property CA_TUSTIN() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("CA_TUSTIN", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property CA_UKIAH() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("CA_UKIAH", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property CO_ALAMOSA() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("CO_ALAMOSA", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property CO_COLORADO_SPRINGS() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("CO_COLORADO_SPRINGS", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property CO_DENVER() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("CO_DENVER", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property CO_DENVER_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("CO_DENVER_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property CO_EAGLE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("CO_EAGLE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property CO_GRAND_JUNCTION() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("CO_GRAND_JUNCTION", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property CO_PUEBLO() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("CO_PUEBLO", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property comcat() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("comcat", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property COMCT232() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("COMCT232", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property COMCTL32() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("COMCTL32", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property COMDLG32() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("COMDLG32", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property COMMDLG() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("COMMDLG", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property CorRegRO() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("CorRegRO", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property CT_BRIDGEPORT() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("CT_BRIDGEPORT", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property CT_HARTFORD() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("CT_HARTFORD", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property Dao2535() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Dao2535", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property DAO350() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DAO350", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property DAO360() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DAO360", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property DBGRID32() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DBGRID32", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property DBLIST32() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DBLIST32", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property DC_WASHINGTON() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DC_WASHINGTON", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property DCFHelp() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DCFHelp", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property DE_WILMINGTON() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DE_WILMINGTON", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property expsrv() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("expsrv", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property FL_JACKSONVILLE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("FL_JACKSONVILLE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property FL_MIAMI() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("FL_MIAMI", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property FL_ORLANDO() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("FL_ORLANDO", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property FL_TALLAHASSEE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("FL_TALLAHASSEE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property FL_TAMPA() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("FL_TAMPA", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property FL_TAMPA_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("FL_TAMPA_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property FL_WEST_PALM_BEACH() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("FL_WEST_PALM_BEACH", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property GA_ALBANY() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GA_ALBANY", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property GA_ALMA() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GA_ALMA", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property GA_ATLANTA() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GA_ATLANTA", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property GA_AUGUSTA() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GA_AUGUSTA", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property GA_COLUMBUS() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GA_COLUMBUS", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property GA_MACON() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GA_MACON", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property GA_SAVANNAH() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GA_SAVANNAH", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property Graphic() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Graphic", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property GRID32() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GRID32", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property GRPHCNV5() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GRPHCNV5", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property GRPHCNVP() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GRPHCNVP", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property GWFlowlineRO() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("GWFlowlineRO", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HypotheticalSuburbanResidentGroundwaterFlow() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HypotheticalSuburbanResidentGroundwaterFlow", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property IA_BURLINGTON() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IA_BURLINGTON", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property IA_DES_MOINES() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IA_DES_MOINES", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property IA_MASON_CITY() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IA_MASON_CITY", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property IA_SIOUX_CITY() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IA_SIOUX_CITY", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property IA_WATERLOO() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IA_WATERLOO", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icon).
        '''</summary>
        Friend ReadOnly Property iconC() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("iconC", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property ID_BOISE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_BOISE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property ID_IDAHO_FALLS() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_IDAHO_FALLS", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property ID_MULLAN_PASS() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_MULLAN_PASS", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property ID_POCATELLO() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_POCATELLO", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property IL_CHICAGO() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IL_CHICAGO", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property IL_CHICAGO_MIDWAY() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IL_CHICAGO_MIDWAY", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property IL_CHICAGO_OHARE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IL_CHICAGO_OHARE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property IL_MOLINE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IL_MOLINE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property IL_PEORIA() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IL_PEORIA", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property IL_QUINCY() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IL_QUINCY", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property IL_RANTOUL_CHANUTE_AF() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IL_RANTOUL_CHANUTE_AF", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property IL_ROCKFORD() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IL_ROCKFORD", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property IL_SPRINGFIELD() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IL_SPRINGFIELD", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property IN_EVANSVILLE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IN_EVANSVILLE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property IN_EVANSVILLE_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IN_EVANSVILLE_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property IN_FORT_WAYNE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IN_FORT_WAYNE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property IN_INDIANAPOLIS() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IN_INDIANAPOLIS", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property IN_SOUTH_BEND() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IN_SOUTH_BEND", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property IN_TERRE_HAUTE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IN_TERRE_HAUTE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icon).
        '''</summary>
        Friend ReadOnly Property installer_icon() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("installer_icon", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property KS_FORT_LEAVENWORTH() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("KS_FORT_LEAVENWORTH", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property KS_GARDEN_CITY() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("KS_GARDEN_CITY", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property KS_GOODLAND() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("KS_GOODLAND", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property KS_TOPEKA() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("KS_TOPEKA", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property KS_WICHITA() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("KS_WICHITA", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property KY_BOWLING_GREEN() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("KY_BOWLING_GREEN", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property KY_CORBIN() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("KY_CORBIN", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property KY_COVINGTON() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("KY_COVINGTON", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property KY_LEXINGTON() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("KY_LEXINGTON", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property KY_LOUISVILLE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("KY_LOUISVILLE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property KY_PADUCAH() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("KY_PADUCAH", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property LA_ALEXANDRIA() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("LA_ALEXANDRIA", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property LA_BATON_ROUGE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("LA_BATON_ROUGE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property LA_BATON_ROUGE_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("LA_BATON_ROUGE_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property LA_LAKE_CHARLES() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("LA_LAKE_CHARLES", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property LA_MONROE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("LA_MONROE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property LA_NEW_ORLEANS() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("LA_NEW_ORLEANS", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property LA_SHREVEPORT() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("LA_SHREVEPORT", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property LHSRO() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("LHSRO", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property LINEDRAW() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("LINEDRAW", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MA_BEDFORD() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MA_BEDFORD", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MA_BOSTON() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MA_BOSTON", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MA_CHICOPEE_FALLS() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MA_CHICOPEE_FALLS", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MA_FALMOUTH() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MA_FALMOUTH", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MA_PITTSFIELD() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MA_PITTSFIELD", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MA_SOUTH_WEYMOUTH() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MA_SOUTH_WEYMOUTH", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property mapGuideRO() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("mapGuideRO", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property Master_dcf_2k() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Master_dcf_2k", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MD_ABERDEEN() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MD_ABERDEEN", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MD_BALTIMORE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MD_BALTIMORE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MD_FORT_MEADE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MD_FORT_MEADE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MD_HAGERSTOWN() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MD_HAGERSTOWN", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MD_PATUXENT_RIVER() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MD_PATUXENT_RIVER", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MD_SALISBURY() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MD_SALISBURY", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property ME_AUGUSTA_STATE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ME_AUGUSTA_STATE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property ME_BRUNSWICK() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ME_BRUNSWICK", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property ME_CARIBOU() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ME_CARIBOU", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property ME_OLD_TOWN_DEWITT() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ME_OLD_TOWN_DEWITT", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property ME_PORTLAND() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ME_PORTLAND", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MFC40() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MFC40", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MFCANS32() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MFCANS32", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MI_ALPENA() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MI_ALPENA", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MI_BATTLE_CREEK() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MI_BATTLE_CREEK", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MI_DETROIT() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MI_DETROIT", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MI_DETROIT_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MI_DETROIT_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MI_FLINT() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MI_FLINT", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MI_MUSKEGON() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MI_MUSKEGON", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MI_TRAVERSE_CI() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MI_TRAVERSE_CI", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MN_ALEXANDRIA() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MN_ALEXANDRIA", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MN_DULUTH() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MN_DULUTH", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MN_INTERNATIONAL_FALLS() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MN_INTERNATIONAL_FALLS", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MN_MINNEAPOLIS() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MN_MINNEAPOLIS", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MO_COLUMBIA() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MO_COLUMBIA", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MO_KANSAS_CITY() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MO_KANSAS_CITY", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MO_KIRKSVILLE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MO_KIRKSVILLE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MO_SPRINGFIELD() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MO_SPRINGFIELD", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MS_BILOXI() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MS_BILOXI", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MS_COLUMBUS() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MS_COLUMBUS", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MS_GREENVILLE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MS_GREENVILLE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MS_JACKSON() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MS_JACKSON", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MS_MCCOMB() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MS_MCCOMB", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MS_MERIDIAN() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MS_MERIDIAN", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MSADODC() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MSADODC", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property mscomctl() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("mscomctl", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MSDATGRB() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MSDATGRB", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MSDATGRD() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MSDATGRD", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MSDATLST() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MSDATLST", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MSJET35() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MSJET35", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property msjet40() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("msjet40", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property msjint35() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("msjint35", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property msjter35() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("msjter35", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property msrd2x35() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("msrd2x35", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property msrd2x40() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("msrd2x40", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property msrd3x40() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("msrd3x40", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MSRDO20() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MSRDO20", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MSREPL35() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MSREPL35", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property msrepl40() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("msrepl40", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MSSTDFMT() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MSSTDFMT", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MSVBVM60() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MSVBVM60", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property mswdat10() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("mswdat10", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property mswstr10() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("mswstr10", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MT_BUTTE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MT_BUTTE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MT_GLASGOW() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MT_GLASGOW", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MT_GREAT_FALLS() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MT_GREAT_FALLS", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MT_KALISPELL() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MT_KALISPELL", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MT_MILES_CITY() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MT_MILES_CITY", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NC_ASHEVILLE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NC_ASHEVILLE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NC_CAPE_HATTERAS() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NC_CAPE_HATTERAS", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NC_CHARLOTTE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NC_CHARLOTTE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NC_CHERRY_PT() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NC_CHERRY_PT", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NC_FAYETTEVILLE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NC_FAYETTEVILLE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NC_GOLDSBORO() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NC_GOLDSBORO", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NC_RALEIGH() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NC_RALEIGH", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NC_WILMINGTON() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NC_WILMINGTON", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NC_WINSTON_SALEM() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NC_WINSTON_SALEM", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property ND_BISMARCK() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ND_BISMARCK", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property ND_DICKINSON() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ND_DICKINSON", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property ND_FARGO() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ND_FARGO", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property ND_MINOT() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ND_MINOT", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property ND_WILLISTON() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ND_WILLISTON", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NE_GRAND_ISLAND() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NE_GRAND_ISLAND", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NE_LINCOLN() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NE_LINCOLN", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NE_NORTH_PLATTE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NE_NORTH_PLATTE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NE_OMAHA() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NE_OMAHA", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NE_SCOTTSBLUFF() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NE_SCOTTSBLUFF", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NewICRP38() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NewICRP38", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NH_CONCORD() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NH_CONCORD", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NJ_ATLANTIC_CITY() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NJ_ATLANTIC_CITY", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NJ_BELMAR() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NJ_BELMAR", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NJ_LAKEHURST() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NJ_LAKEHURST", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NJ_MILLVILLE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NJ_MILLVILLE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NJ_WRIGHTSTOWN_MCGUI() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NJ_WRIGHTSTOWN_MCGUI", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NM_ALBUQUERQUE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NM_ALBUQUERQUE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NM_CARLSBAD() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NM_CARLSBAD", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NM_FARMINGTON() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NM_FARMINGTON", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NM_GRANTS() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NM_GRANTS", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NM_LAS_CRUCES_WHITE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NM_LAS_CRUCES_WHITE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NM_RATON() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NM_RATON", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NM_SANTA_FE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NM_SANTA_FE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NucDist() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NucDist", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NUREGCR7127() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NUREGCR7127", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NV_ELKO() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NV_ELKO", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NV_ELY() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NV_ELY", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NV_LAS_VEGAS() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NV_LAS_VEGAS", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NV_RENO() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NV_RENO", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NV_WINNEMUCCA() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NV_WINNEMUCCA", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NV_YUCCA_FLATS() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NV_YUCCA_FLATS", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NY_ALBANY() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NY_ALBANY", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NY_BUFFALO() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NY_BUFFALO", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NY_ELMIRA() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NY_ELMIRA", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NY_GLENS_FALLS() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NY_GLENS_FALLS", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NY_MASSENA() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NY_MASSENA", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NY_NEW_YORK() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NY_NEW_YORK", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NY_NEWBURGH() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NY_NEWBURGH", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NY_NIAGARA_FALLS() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NY_NIAGARA_FALLS", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NY_ROCHESTER() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NY_ROCHESTER", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NY_SYRACUSE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NY_SYRACUSE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NY_WATERTOWN() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NY_WATERTOWN", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property NY_WHITE_PLAINS() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NY_WHITE_PLAINS", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property OC30() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("OC30", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property OH_CLEVELAND() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("OH_CLEVELAND", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property OH_COLUMBUS() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("OH_COLUMBUS", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property OH_DAYTON() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("OH_DAYTON", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property OH_DAYTON_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("OH_DAYTON_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property OH_MANSFIELD() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("OH_MANSFIELD", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property OH_PERRY() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("OH_PERRY", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property OH_TOLEDO() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("OH_TOLEDO", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property OK_ENID_VANE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("OK_ENID_VANE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property OK_OKLAHOMA_CITY_TIN() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("OK_OKLAHOMA_CITY_TIN", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property OK_TULSA() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("OK_TULSA", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property oleaut32() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("oleaut32", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property OLEPRO32() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("OLEPRO32", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property OR_BAKER() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("OR_BAKER", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property OR_EUGENE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("OR_EUGENE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property OR_KLAMATH_FALLS() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("OR_KLAMATH_FALLS", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property OR_PENDLETON() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("OR_PENDLETON", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property OR_PORTLAND() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("OR_PORTLAND", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property OR_REDMOND() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("OR_REDMOND", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property PA_ALTOONA() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("PA_ALTOONA", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property PA_ERIE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("PA_ERIE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property PA_HARRISBURG() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("PA_HARRISBURG", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property PA_PHILADELPHIA() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("PA_PHILADELPHIA", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property PA_PITTSBURGH() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("PA_PITTSBURGH", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property PA_READING() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("PA_READING", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property PA_WILKES_BARRE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("PA_WILKES_BARRE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property Pathchk() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Pathchk", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property POLY32A() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("POLY32A", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property QUALITY_ASSURANCE_DETERMINISTIC() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("QUALITY_ASSURANCE_DETERMINISTIC", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property RDOCURS() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("RDOCURS", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property ReleaseOptions() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ReleaseOptions", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property RESDCF() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("RESDCF", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property ResOCalc() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ResOCalc", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property resocalc1() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("resocalc1", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property ResOHelp() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ResOHelp", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property ResOwin() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ResOwin", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property RESRAD() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("RESRAD", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property Resrad32() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Resrad32", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property Resradof() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Resradof", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property RI_PROVIDENCE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("RI_PROVIDENCE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property SC_ANDERSON() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("SC_ANDERSON", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property SC_CHARLESTON() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("SC_CHARLESTON", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property SC_COLUMBIA() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("SC_COLUMBIA", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property SC_FLORENCE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("SC_FLORENCE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property SC_GREER() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("SC_GREER", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property SC_MYRTLE_BEACH() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("SC_MYRTLE_BEACH", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property SD_PIERRE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("SD_PIERRE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property SD_RAPID_CITY() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("SD_RAPID_CITY", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property SD_SIOUX_FALLS() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("SD_SIOUX_FALLS", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property splash() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("splash", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property STDOLE2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("STDOLE2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property SYSINFO() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("SYSINFO", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property Tabctl32() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Tabctl32", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property TCTST195() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("TCTST195", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property threed32() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("threed32", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property TN_BRISTOL() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("TN_BRISTOL", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property TN_CHATTANOOGA() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("TN_CHATTANOOGA", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property TN_KNOXVILLE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("TN_KNOXVILLE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property TN_MEMPHIS() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("TN_MEMPHIS", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property TN_NASHVILLE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("TN_NASHVILLE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property TX_AMARILLO() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("TX_AMARILLO", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property TX_CORPUS_CHRISTI() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("TX_CORPUS_CHRISTI", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property TX_DALLAS_FORT_WORTH() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("TX_DALLAS_FORT_WORTH", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property TX_EL_PASO() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("TX_EL_PASO", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property TX_HOUSTON() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("TX_HOUSTON", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property TX_LUBBOCK() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("TX_LUBBOCK", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property TX_SAN_ANGELO() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("TX_SAN_ANGELO", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property TX_SAN_ANTONIO() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("TX_SAN_ANTONIO", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property TX_WACO() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("TX_WACO", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property UsersGuide() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("UsersGuide", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property UsersManual() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("UsersManual", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property UT_BRYCE_CANYON() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("UT_BRYCE_CANYON", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property UT_DELTA() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("UT_DELTA", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property UT_HANKSVILLE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("UT_HANKSVILLE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property UT_SALT_LAKE_CITY() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("UT_SALT_LAKE_CITY", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property VA_GORDONSVILLE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("VA_GORDONSVILLE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property VA_NORFOLK() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("VA_NORFOLK", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property VA_RICHMOND() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("VA_RICHMOND", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property VA_ROANOKE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("VA_ROANOKE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property VA_WASH_DULLES() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("VA_WASH_DULLES", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property VARIABOF() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("VARIABOF", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property VB5DB() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("VB5DB", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property VB6STKIT() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("VB6STKIT", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property VBAJET32() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("VBAJET32", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property VBOA300() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("VBOA300", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property VBRUN300() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("VBRUN300", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property Vcfi32() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Vcfi32", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property Vcfidl32() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Vcfidl32", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property VT_BURLINGTON() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("VT_BURLINGTON", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property WA_BELLINGHAM() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("WA_BELLINGHAM", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property WA_MOSES_LAKE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("WA_MOSES_LAKE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property WA_PORT_ANGELES() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("WA_PORT_ANGELES", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property WA_SEATTLE_TACOMA() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("WA_SEATTLE_TACOMA", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property WA_SPOKANE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("WA_SPOKANE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property WA_TOLEDO() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("WA_TOLEDO", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property WA_WALLA_WALLA() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("WA_WALLA_WALLA", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property WA_YAKIMA() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("WA_YAKIMA", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property WI_EAU_CLAIRE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("WI_EAU_CLAIRE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property WI_GREEN_BAY() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("WI_GREEN_BAY", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property WI_LA_CROSSE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("WI_LA_CROSSE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property WI_MADISON() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("WI_MADISON", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property WI_MILWAUKEE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("WI_MILWAUKEE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property WRESPLOT() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("WRESPLOT", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property WV_BECKLEY() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("WV_BECKLEY", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property WV_CHARLESTON() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("WV_CHARLESTON", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property WV_ELKINS() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("WV_ELKINS", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property WV_HUNTINGTON() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("WV_HUNTINGTON", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property WV_MORGANTOWN() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("WV_MORGANTOWN", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property WV_PARKERSBURG() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("WV_PARKERSBURG", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property WY_CASPER() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("WY_CASPER", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property WY_CHEYENNE() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("WY_CHEYENNE", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property WY_LANDER() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("WY_LANDER", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property WY_RAWLINS() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("WY_RAWLINS", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property WY_ROCK_SPRINGS() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("WY_ROCK_SPRINGS", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property WY_SHERIDAN() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("WY_SHERIDAN", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
    End Module
End Namespace
