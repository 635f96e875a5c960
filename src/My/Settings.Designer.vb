Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "15.9.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dias_de_Prueba() As Date
            Get
                Return CType(Me("Dias_de_Prueba"),Date)
            End Get
            Set
                Me("Dias_de_Prueba") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Producto_Registrado() As Boolean
            Get
                Return CType(Me("Producto_Registrado"),Boolean)
            End Get
            Set
                Me("Producto_Registrado") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ya_Ingreso() As Boolean
            Get
                Return CType(Me("Ya_Ingreso"),Boolean)
            End Get
            Set
                Me("Ya_Ingreso") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_1_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_1() As String
            Get
                Return CType(Me("Serial_1"),String)
            End Get
            Set
                Me("Serial_1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_2_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_2() As String
            Get
                Return CType(Me("Serial_2"),String)
            End Get
            Set
                Me("Serial_2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_3_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_3() As String
            Get
                Return CType(Me("Serial_3"),String)
            End Get
            Set
                Me("Serial_3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_4_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_4() As String
            Get
                Return CType(Me("Serial_4"),String)
            End Get
            Set
                Me("Serial_4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_6_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_6() As String
            Get
                Return CType(Me("Serial_6"),String)
            End Get
            Set
                Me("Serial_6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_7_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_7() As String
            Get
                Return CType(Me("Serial_7"),String)
            End Get
            Set
                Me("Serial_7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_9_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_9() As String
            Get
                Return CType(Me("Serial_9"),String)
            End Get
            Set
                Me("Serial_9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_10_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_10() As String
            Get
                Return CType(Me("Serial_10"),String)
            End Get
            Set
                Me("Serial_10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_11_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_11() As String
            Get
                Return CType(Me("Serial_11"),String)
            End Get
            Set
                Me("Serial_11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_12_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_12() As String
            Get
                Return CType(Me("Serial_12"),String)
            End Get
            Set
                Me("Serial_12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_13_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_13() As String
            Get
                Return CType(Me("Serial_13"),String)
            End Get
            Set
                Me("Serial_13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_14_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_14() As String
            Get
                Return CType(Me("Serial_14"),String)
            End Get
            Set
                Me("Serial_14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_15_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_15() As String
            Get
                Return CType(Me("Serial_15"),String)
            End Get
            Set
                Me("Serial_15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_16_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_16() As String
            Get
                Return CType(Me("Serial_16"),String)
            End Get
            Set
                Me("Serial_16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_17_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_17() As String
            Get
                Return CType(Me("Serial_17"),String)
            End Get
            Set
                Me("Serial_17") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_18_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_18() As String
            Get
                Return CType(Me("Serial_18"),String)
            End Get
            Set
                Me("Serial_18") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_19_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_19() As String
            Get
                Return CType(Me("Serial_19"),String)
            End Get
            Set
                Me("Serial_19") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_20_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_20() As String
            Get
                Return CType(Me("Serial_20"),String)
            End Get
            Set
                Me("Serial_20") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_21_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_21() As String
            Get
                Return CType(Me("Serial_21"),String)
            End Get
            Set
                Me("Serial_21") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_22_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_22() As String
            Get
                Return CType(Me("Serial_22"),String)
            End Get
            Set
                Me("Serial_22") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_23_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_23() As String
            Get
                Return CType(Me("Serial_23"),String)
            End Get
            Set
                Me("Serial_23") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_24_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_24() As String
            Get
                Return CType(Me("Serial_24"),String)
            End Get
            Set
                Me("Serial_24") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_25_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_25() As String
            Get
                Return CType(Me("Serial_25"),String)
            End Get
            Set
                Me("Serial_25") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_26_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_26() As String
            Get
                Return CType(Me("Serial_26"),String)
            End Get
            Set
                Me("Serial_26") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_27_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_27() As String
            Get
                Return CType(Me("Serial_27"),String)
            End Get
            Set
                Me("Serial_27") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_28_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_28() As String
            Get
                Return CType(Me("Serial_28"),String)
            End Get
            Set
                Me("Serial_28") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_29_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_29() As String
            Get
                Return CType(Me("Serial_29"),String)
            End Get
            Set
                Me("Serial_29") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_30_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_30() As String
            Get
                Return CType(Me("Serial_30"),String)
            End Get
            Set
                Me("Serial_30") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_31_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_31() As String
            Get
                Return CType(Me("Serial_31"),String)
            End Get
            Set
                Me("Serial_31") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_32_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_32() As String
            Get
                Return CType(Me("Serial_32"),String)
            End Get
            Set
                Me("Serial_32") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_33_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_33() As String
            Get
                Return CType(Me("Serial_33"),String)
            End Get
            Set
                Me("Serial_33") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_34_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_34() As String
            Get
                Return CType(Me("Serial_34"),String)
            End Get
            Set
                Me("Serial_34") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_35_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_35() As String
            Get
                Return CType(Me("Serial_35"),String)
            End Get
            Set
                Me("Serial_35") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_36_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_36() As String
            Get
                Return CType(Me("Serial_36"),String)
            End Get
            Set
                Me("Serial_36") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_37_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_37() As String
            Get
                Return CType(Me("Serial_37"),String)
            End Get
            Set
                Me("Serial_37") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_38_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_38() As String
            Get
                Return CType(Me("Serial_38"),String)
            End Get
            Set
                Me("Serial_38") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_39_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_39() As String
            Get
                Return CType(Me("Serial_39"),String)
            End Get
            Set
                Me("Serial_39") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_40_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_40() As String
            Get
                Return CType(Me("Serial_40"),String)
            End Get
            Set
                Me("Serial_40") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_41_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_41() As String
            Get
                Return CType(Me("Serial_41"),String)
            End Get
            Set
                Me("Serial_41") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_42_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_42() As String
            Get
                Return CType(Me("Serial_42"),String)
            End Get
            Set
                Me("Serial_42") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_43_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_43() As String
            Get
                Return CType(Me("Serial_43"),String)
            End Get
            Set
                Me("Serial_43") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_44_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_44() As String
            Get
                Return CType(Me("Serial_44"),String)
            End Get
            Set
                Me("Serial_44") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_45_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_45() As String
            Get
                Return CType(Me("Serial_45"),String)
            End Get
            Set
                Me("Serial_45") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_46_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_46() As String
            Get
                Return CType(Me("Serial_46"),String)
            End Get
            Set
                Me("Serial_46") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_47_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_47() As String
            Get
                Return CType(Me("Serial_47"),String)
            End Get
            Set
                Me("Serial_47") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_48_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_48() As String
            Get
                Return CType(Me("Serial_48"),String)
            End Get
            Set
                Me("Serial_48") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_49_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_49() As String
            Get
                Return CType(Me("Serial_49"),String)
            End Get
            Set
                Me("Serial_49") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_50_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_50() As String
            Get
                Return CType(Me("Serial_50"),String)
            End Get
            Set
                Me("Serial_50") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_51_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_51() As String
            Get
                Return CType(Me("Serial_51"),String)
            End Get
            Set
                Me("Serial_51") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_52_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_52() As String
            Get
                Return CType(Me("Serial_52"),String)
            End Get
            Set
                Me("Serial_52") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_53_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_53() As String
            Get
                Return CType(Me("Serial_53"),String)
            End Get
            Set
                Me("Serial_53") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_54_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_54() As String
            Get
                Return CType(Me("Serial_54"),String)
            End Get
            Set
                Me("Serial_54") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_55_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_55() As String
            Get
                Return CType(Me("Serial_55"),String)
            End Get
            Set
                Me("Serial_55") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_56_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_56() As String
            Get
                Return CType(Me("Serial_56"),String)
            End Get
            Set
                Me("Serial_56") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_57_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_57() As String
            Get
                Return CType(Me("Serial_57"),String)
            End Get
            Set
                Me("Serial_57") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_58_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_58() As String
            Get
                Return CType(Me("Serial_58"),String)
            End Get
            Set
                Me("Serial_58") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_59_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_59() As String
            Get
                Return CType(Me("Serial_59"),String)
            End Get
            Set
                Me("Serial_59") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_60_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_60() As String
            Get
                Return CType(Me("Serial_60"),String)
            End Get
            Set
                Me("Serial_60") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_61_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_61() As String
            Get
                Return CType(Me("Serial_61"),String)
            End Get
            Set
                Me("Serial_61") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_62_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_62() As String
            Get
                Return CType(Me("Serial_62"),String)
            End Get
            Set
                Me("Serial_62") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_63_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_63() As String
            Get
                Return CType(Me("Serial_63"),String)
            End Get
            Set
                Me("Serial_63") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_64_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_64() As String
            Get
                Return CType(Me("Serial_64"),String)
            End Get
            Set
                Me("Serial_64") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_65_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_65() As String
            Get
                Return CType(Me("Serial_65"),String)
            End Get
            Set
                Me("Serial_65") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_66_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_66() As String
            Get
                Return CType(Me("Serial_66"),String)
            End Get
            Set
                Me("Serial_66") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_67_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_67() As String
            Get
                Return CType(Me("Serial_67"),String)
            End Get
            Set
                Me("Serial_67") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_68_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_68() As String
            Get
                Return CType(Me("Serial_68"),String)
            End Get
            Set
                Me("Serial_68") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_69_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_69() As String
            Get
                Return CType(Me("Serial_69"),String)
            End Get
            Set
                Me("Serial_69") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_70_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_70() As String
            Get
                Return CType(Me("Serial_70"),String)
            End Get
            Set
                Me("Serial_70") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_71_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_71() As String
            Get
                Return CType(Me("Serial_71"),String)
            End Get
            Set
                Me("Serial_71") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_72_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_72() As String
            Get
                Return CType(Me("Serial_72"),String)
            End Get
            Set
                Me("Serial_72") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_73_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_73() As String
            Get
                Return CType(Me("Serial_73"),String)
            End Get
            Set
                Me("Serial_73") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_74_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_74() As String
            Get
                Return CType(Me("Serial_74"),String)
            End Get
            Set
                Me("Serial_74") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_75_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_75() As String
            Get
                Return CType(Me("Serial_75"),String)
            End Get
            Set
                Me("Serial_75") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_76_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_76() As String
            Get
                Return CType(Me("Serial_76"),String)
            End Get
            Set
                Me("Serial_76") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_77_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_77() As String
            Get
                Return CType(Me("Serial_77"),String)
            End Get
            Set
                Me("Serial_77") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_78_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_78() As String
            Get
                Return CType(Me("Serial_78"),String)
            End Get
            Set
                Me("Serial_78") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_79_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_79() As String
            Get
                Return CType(Me("Serial_79"),String)
            End Get
            Set
                Me("Serial_79") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_80_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_80() As String
            Get
                Return CType(Me("Serial_80"),String)
            End Get
            Set
                Me("Serial_80") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_81_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_81() As String
            Get
                Return CType(Me("Serial_81"),String)
            End Get
            Set
                Me("Serial_81") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_82_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_82() As String
            Get
                Return CType(Me("Serial_82"),String)
            End Get
            Set
                Me("Serial_82") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_83_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_83() As String
            Get
                Return CType(Me("Serial_83"),String)
            End Get
            Set
                Me("Serial_83") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_84_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_84() As String
            Get
                Return CType(Me("Serial_84"),String)
            End Get
            Set
                Me("Serial_84") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_85_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_85() As String
            Get
                Return CType(Me("Serial_85"),String)
            End Get
            Set
                Me("Serial_85") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_86_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_86() As String
            Get
                Return CType(Me("Serial_86"),String)
            End Get
            Set
                Me("Serial_86") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_87_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_87() As String
            Get
                Return CType(Me("Serial_87"),String)
            End Get
            Set
                Me("Serial_87") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_88_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_88() As String
            Get
                Return CType(Me("Serial_88"),String)
            End Get
            Set
                Me("Serial_88") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_89_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_89() As String
            Get
                Return CType(Me("Serial_89"),String)
            End Get
            Set
                Me("Serial_89") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_90_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_90() As String
            Get
                Return CType(Me("Serial_90"),String)
            End Get
            Set
                Me("Serial_90") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_91_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_91() As String
            Get
                Return CType(Me("Serial_91"),String)
            End Get
            Set
                Me("Serial_91") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_92_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_92() As String
            Get
                Return CType(Me("Serial_92"),String)
            End Get
            Set
                Me("Serial_92") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_93_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_93() As String
            Get
                Return CType(Me("Serial_93"),String)
            End Get
            Set
                Me("Serial_93") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_94_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_94() As String
            Get
                Return CType(Me("Serial_94"),String)
            End Get
            Set
                Me("Serial_94") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_95_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_95() As String
            Get
                Return CType(Me("Serial_95"),String)
            End Get
            Set
                Me("Serial_95") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_96_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_96() As String
            Get
                Return CType(Me("Serial_96"),String)
            End Get
            Set
                Me("Serial_96") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_97_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_97() As String
            Get
                Return CType(Me("Serial_97"),String)
            End Get
            Set
                Me("Serial_97") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_98_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_98() As String
            Get
                Return CType(Me("Serial_98"),String)
            End Get
            Set
                Me("Serial_98") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_99_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_99() As String
            Get
                Return CType(Me("Serial_99"),String)
            End Get
            Set
                Me("Serial_99") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_100_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_100() As String
            Get
                Return CType(Me("Serial_100"),String)
            End Get
            Set
                Me("Serial_100") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_101_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_101() As String
            Get
                Return CType(Me("Serial_101"),String)
            End Get
            Set
                Me("Serial_101") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_102_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_102() As String
            Get
                Return CType(Me("Serial_102"),String)
            End Get
            Set
                Me("Serial_102") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_103_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_103() As String
            Get
                Return CType(Me("Serial_103"),String)
            End Get
            Set
                Me("Serial_103") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_104_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_104() As String
            Get
                Return CType(Me("Serial_104"),String)
            End Get
            Set
                Me("Serial_104") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_105_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_105() As String
            Get
                Return CType(Me("Serial_105"),String)
            End Get
            Set
                Me("Serial_105") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_106_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_106() As String
            Get
                Return CType(Me("Serial_106"),String)
            End Get
            Set
                Me("Serial_106") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_107_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_107() As String
            Get
                Return CType(Me("Serial_107"),String)
            End Get
            Set
                Me("Serial_107") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_108_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_108() As String
            Get
                Return CType(Me("Serial_108"),String)
            End Get
            Set
                Me("Serial_108") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_109_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_109() As String
            Get
                Return CType(Me("Serial_109"),String)
            End Get
            Set
                Me("Serial_109") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_110_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_110() As String
            Get
                Return CType(Me("Serial_110"),String)
            End Get
            Set
                Me("Serial_110") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_111_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_111() As String
            Get
                Return CType(Me("Serial_111"),String)
            End Get
            Set
                Me("Serial_111") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_112_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_112() As String
            Get
                Return CType(Me("Serial_112"),String)
            End Get
            Set
                Me("Serial_112") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_113_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_113() As String
            Get
                Return CType(Me("Serial_113"),String)
            End Get
            Set
                Me("Serial_113") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_114_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_114() As String
            Get
                Return CType(Me("Serial_114"),String)
            End Get
            Set
                Me("Serial_114") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_115_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_115() As String
            Get
                Return CType(Me("Serial_115"),String)
            End Get
            Set
                Me("Serial_115") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_116_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_116() As String
            Get
                Return CType(Me("Serial_116"),String)
            End Get
            Set
                Me("Serial_116") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_117_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_117() As String
            Get
                Return CType(Me("Serial_117"),String)
            End Get
            Set
                Me("Serial_117") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_118_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_118() As String
            Get
                Return CType(Me("Serial_118"),String)
            End Get
            Set
                Me("Serial_118") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_119_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_119() As String
            Get
                Return CType(Me("Serial_119"),String)
            End Get
            Set
                Me("Serial_119") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_120_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_120() As String
            Get
                Return CType(Me("Serial_120"),String)
            End Get
            Set
                Me("Serial_120") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_121_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_121() As String
            Get
                Return CType(Me("Serial_121"),String)
            End Get
            Set
                Me("Serial_121") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_122_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_122() As String
            Get
                Return CType(Me("Serial_122"),String)
            End Get
            Set
                Me("Serial_122") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_123_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_123() As String
            Get
                Return CType(Me("Serial_123"),String)
            End Get
            Set
                Me("Serial_123") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_124_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_124() As String
            Get
                Return CType(Me("Serial_124"),String)
            End Get
            Set
                Me("Serial_124") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_125_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_125() As String
            Get
                Return CType(Me("Serial_125"),String)
            End Get
            Set
                Me("Serial_125") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_126_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_126() As String
            Get
                Return CType(Me("Serial_126"),String)
            End Get
            Set
                Me("Serial_126") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_127_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_127() As String
            Get
                Return CType(Me("Serial_127"),String)
            End Get
            Set
                Me("Serial_127") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_128_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_128() As String
            Get
                Return CType(Me("Serial_128"),String)
            End Get
            Set
                Me("Serial_128") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_129_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_129() As String
            Get
                Return CType(Me("Serial_129"),String)
            End Get
            Set
                Me("Serial_129") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_130_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_130() As String
            Get
                Return CType(Me("Serial_130"),String)
            End Get
            Set
                Me("Serial_130") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_131_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_131() As String
            Get
                Return CType(Me("Serial_131"),String)
            End Get
            Set
                Me("Serial_131") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_132_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_132() As String
            Get
                Return CType(Me("Serial_132"),String)
            End Get
            Set
                Me("Serial_132") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_133_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_133() As String
            Get
                Return CType(Me("Serial_133"),String)
            End Get
            Set
                Me("Serial_133") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_134_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_134() As String
            Get
                Return CType(Me("Serial_134"),String)
            End Get
            Set
                Me("Serial_134") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_135_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_135() As String
            Get
                Return CType(Me("Serial_135"),String)
            End Get
            Set
                Me("Serial_135") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_136_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_136() As String
            Get
                Return CType(Me("Serial_136"),String)
            End Get
            Set
                Me("Serial_136") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_137_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_137() As String
            Get
                Return CType(Me("Serial_137"),String)
            End Get
            Set
                Me("Serial_137") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_138_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_138() As String
            Get
                Return CType(Me("Serial_138"),String)
            End Get
            Set
                Me("Serial_138") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_139_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_139() As String
            Get
                Return CType(Me("Serial_139"),String)
            End Get
            Set
                Me("Serial_139") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_140_PLACEHOLDER"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_140() As String
            Get
                Return CType(Me("Serial_140"),String)
            End Get
            Set
                Me("Serial_140") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESPAÑOL() As Boolean
            Get
                Return CType(Me("ESPAÑOL"),Boolean)
            End Get
            Set
                Me("ESPAÑOL") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENGLISH() As Boolean
            Get
                Return CType(Me("ENGLISH"),Boolean)
            End Get
            Set
                Me("ENGLISH") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_5_PLACEHOLDER"&Global.Microsoft.VisualBasic.ChrW(10)),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_5() As String
            Get
                Return CType(Me("Serial_5"),String)
            End Get
            Set
                Me("Serial_5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_8_PLACEHOLDER"&Global.Microsoft.VisualBasic.ChrW(10)),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_8() As String
            Get
                Return CType(Me("Serial_8"),String)
            End Get
            Set
                Me("Serial_8") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.WindowsApp1.My.MySettings
            Get
                Return Global.WindowsApp1.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
