Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  代表已本土化字串等的強型別資源類別，
    '''  用以查詢資料。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  傳回這個類別使用的快取的 ResourceManager 執行個體。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("WindowsApp1.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  覆寫目前執行緒的 CurrentUICulture 屬性，對象是所有
        '''  使用這個強型別資源類別的資源查閱。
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
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property _1024px_SCADA_PUMPING_STATION_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1024px-SCADA_PUMPING_STATION_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property _18_wheeler_truck_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("18-wheeler truck 1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property _18_wheeler_truck_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("18-wheeler truck 2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property _18_wheeler_truck_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("18-wheeler truck 3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Absorption_chiller() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Absorption chiller", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Air_tank() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Air tank", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Airplane_right() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Airplane right", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Airplane_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Airplane up", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Beaker_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Beaker 1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Beaker_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Beaker 2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Beaker_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Beaker 3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Benchtop_fume_hood() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Benchtop fume hood", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Bicycle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bicycle", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Car_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Car 1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Car_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Car 2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Car_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Car 3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Car_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Car 4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Chemical_icon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Chemical icon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Dump_truck__lowered_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dump truck (lowered)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Dump_truck__raised_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dump truck (raised)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Electronic_flowhood_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Electronic flowhood 1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Electronic_flowhood_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Electronic flowhood 2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Exhaust_hood() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Exhaust hood", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Flask_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Flask 1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Flask_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Flask 2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Flat_shelf_cart() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Flat-shelf cart", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Flatbed_truck_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Flatbed truck 1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Flatbed_truck_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Flatbed truck 2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Fork_lift_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Fork lift 1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Fork_lift_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Fork lift 2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Fume_hood() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Fume hood", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Funnel_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Funnel 1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Funnel_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Funnel 2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property FX3U_ENET_ADP_Set_PIC1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FX3U-ENET-ADP_Set_PIC1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property FX3U_ENET_ADP_Set_PIC11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FX3U-ENET-ADP_Set_PIC11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property FX3U_ENET_ADP_Set_PIC2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FX3U-ENET-ADP_Set_PIC2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property FX3U_ENET_ADP_Set_PIC21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FX3U-ENET-ADP_Set_PIC21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Glass_bowl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Glass bowl", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Graduated_cylinder() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Graduated cylinder", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Helicopter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Helicopter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Industrial_tire() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Industrial tire", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property label_green() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("label-green", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property label_red() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("label-red", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Liquid_vacuum_tanker() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Liquid vacuum tanker", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Locomotive() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Locomotive", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Microscope() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Microscope", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Mortar_and_pestle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mortar and pestle", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Pills() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pills", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Platform_truck() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Platform truck", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Railroad_box_car_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Railroad box car 1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Railroad_box_car_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Railroad box car 2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Railroad_crossing_signal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Railroad crossing signal", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Railroad_tanker_car_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Railroad tanker car 1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Railroad_tanker_car_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Railroad tanker car 2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Railroad_tanker_car_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Railroad tanker car 3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Railroad_track() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Railroad track", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Railroad_tracks() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Railroad tracks", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Report() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Report", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Ship() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ship", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Simple_18_wheeler_truck_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Simple 18-wheeler truck 1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Simple_18_wheeler_truck_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Simple 18-wheeler truck 2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Simple_canopy_hood() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Simple canopy hood", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Simple_tank_hood() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Simple tank hood", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Simple_truck_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Simple truck 1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Simple_truck_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Simple truck 2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Steering_wheel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Steering wheel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Tanker_truck_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tanker truck 1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Tanker_truck_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tanker truck 2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Test_tubes() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Test tubes", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Thermometer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Thermometer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Tire() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tire", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Truck_comin__at_ya() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Truck comin' at ya", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property Truck_for_haulin_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Truck for haulin'", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的本土化資源。
        '''</summary>
        Friend ReadOnly Property 悠活() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("悠活", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
