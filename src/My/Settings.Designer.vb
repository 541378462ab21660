Namespace My
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"),  _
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
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property dalembert1() As Single
            Get
                Return CType(Me("dalembert1"),Single)
            End Get
            Set
                Me("dalembert1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property dalembert2() As Single
            Get
                Return CType(Me("dalembert2"),Single)
            End Get
            Set
                Me("dalembert2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property percent1() As Single
            Get
                Return CType(Me("percent1"),Single)
            End Get
            Set
                Me("percent1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property percent2() As Single
            Get
                Return CType(Me("percent2"),Single)
            End Get
            Set
                Me("percent2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property parlay1() As Single
            Get
                Return CType(Me("parlay1"),Single)
            End Get
            Set
                Me("parlay1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property parlay2() As Single
            Get
                Return CType(Me("parlay2"),Single)
            End Get
            Set
                Me("parlay2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property pro2() As Single
            Get
                Return CType(Me("pro2"),Single)
            End Get
            Set
                Me("pro2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1000")>  _
        Public Property pro3() As Single
            Get
                Return CType(Me("pro3"),Single)
            End Get
            Set
                Me("pro3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("40")>  _
        Public Property kelly1() As Single
            Get
                Return CType(Me("kelly1"),Single)
            End Get
            Set
                Me("kelly1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property kelly2() As Single
            Get
                Return CType(Me("kelly2"),Single)
            End Get
            Set
                Me("kelly2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property kelly3() As Single
            Get
                Return CType(Me("kelly3"),Single)
            End Get
            Set
                Me("kelly3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property secone() As Single
            Get
                Return CType(Me("secone"),Single)
            End Get
            Set
                Me("secone") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("90")>  _
        Public Property sectwo() As Single
            Get
                Return CType(Me("sectwo"),Single)
            End Get
            Set
                Me("sectwo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("85")>  _
        Public Property secthree() As Single
            Get
                Return CType(Me("secthree"),Single)
            End Get
            Set
                Me("secthree") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("80")>  _
        Public Property secfour() As Single
            Get
                Return CType(Me("secfour"),Single)
            End Get
            Set
                Me("secfour") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("75")>  _
        Public Property secfive() As Single
            Get
                Return CType(Me("secfive"),Single)
            End Get
            Set
                Me("secfive") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("70")>  _
        Public Property secsix() As Single
            Get
                Return CType(Me("secsix"),Single)
            End Get
            Set
                Me("secsix") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("65")>  _
        Public Property secseven() As Single
            Get
                Return CType(Me("secseven"),Single)
            End Get
            Set
                Me("secseven") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("60")>  _
        Public Property seceight() As Single
            Get
                Return CType(Me("seceight"),Single)
            End Get
            Set
                Me("seceight") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("55")>  _
        Public Property secnine() As Single
            Get
                Return CType(Me("secnine"),Single)
            End Get
            Set
                Me("secnine") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("50")>  _
        Public Property secten() As Single
            Get
                Return CType(Me("secten"),Single)
            End Get
            Set
                Me("secten") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("45")>  _
        Public Property seceleven() As Single
            Get
                Return CType(Me("seceleven"),Single)
            End Get
            Set
                Me("seceleven") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("40")>  _
        Public Property sectwelve() As Single
            Get
                Return CType(Me("sectwelve"),Single)
            End Get
            Set
                Me("sectwelve") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("30")>  _
        Public Property secthirteen() As Single
            Get
                Return CType(Me("secthirteen"),Single)
            End Get
            Set
                Me("secthirteen") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property secmax() As Single
            Get
                Return CType(Me("secmax"),Single)
            End Get
            Set
                Me("secmax") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property syslock() As Boolean
            Get
                Return CType(Me("syslock"),Boolean)
            End Get
            Set
                Me("syslock") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property userid() As String
            Get
                Return CType(Me("userid"),String)
            End Get
            Set
                Me("userid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("nothing")>  _
        Public Property serialid() As String
            Get
                Return CType(Me("serialid"),String)
            End Get
            Set
                Me("serialid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property labo1() As Single
            Get
                Return CType(Me("labo1"),Single)
            End Get
            Set
                Me("labo1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("6")>  _
        Public Property labo2() As Single
            Get
                Return CType(Me("labo2"),Single)
            End Get
            Set
                Me("labo2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("21")>  _
        Public Property labo3() As Single
            Get
                Return CType(Me("labo3"),Single)
            End Get
            Set
                Me("labo3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property layliability1() As Single
            Get
                Return CType(Me("layliability1"),Single)
            End Get
            Set
                Me("layliability1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property laymixed1() As Single
            Get
                Return CType(Me("laymixed1"),Single)
            End Get
            Set
                Me("laymixed1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("11")>  _
        Public Property laymixed3() As Single
            Get
                Return CType(Me("laymixed3"),Single)
            End Get
            Set
                Me("laymixed3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property laymixed2() As Single
            Get
                Return CType(Me("laymixed2"),Single)
            End Get
            Set
                Me("laymixed2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property retire1() As Single
            Get
                Return CType(Me("retire1"),Single)
            End Get
            Set
                Me("retire1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property retire2() As Single
            Get
                Return CType(Me("retire2"),Single)
            End Get
            Set
                Me("retire2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property retire3() As Single
            Get
                Return CType(Me("retire3"),Single)
            End Get
            Set
                Me("retire3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property layperliability1() As Single
            Get
                Return CType(Me("layperliability1"),Single)
            End Get
            Set
                Me("layperliability1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property layperliability2() As Single
            Get
                Return CType(Me("layperliability2"),Single)
            End Get
            Set
                Me("layperliability2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property decimalplace() As Integer
            Get
                Return CType(Me("decimalplace"),Integer)
            End Get
            Set
                Me("decimalplace") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property fibsequence() As Integer
            Get
                Return CType(Me("fibsequence"),Integer)
            End Get
            Set
                Me("fibsequence") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property squareglobal() As Integer
            Get
                Return CType(Me("squareglobal"),Integer)
            End Get
            Set
                Me("squareglobal") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property laypercent1() As Single
            Get
                Return CType(Me("laypercent1"),Single)
            End Get
            Set
                Me("laypercent1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property laypercent2() As Single
            Get
                Return CType(Me("laypercent2"),Single)
            End Get
            Set
                Me("laypercent2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property filt1() As Single
            Get
                Return CType(Me("filt1"),Single)
            End Get
            Set
                Me("filt1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property filt2() As Single
            Get
                Return CType(Me("filt2"),Single)
            End Get
            Set
                Me("filt2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property filt3() As Single
            Get
                Return CType(Me("filt3"),Single)
            End Get
            Set
                Me("filt3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property filt4() As Single
            Get
                Return CType(Me("filt4"),Single)
            End Get
            Set
                Me("filt4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property filt5() As Single
            Get
                Return CType(Me("filt5"),Single)
            End Get
            Set
                Me("filt5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property filt6() As Single
            Get
                Return CType(Me("filt6"),Single)
            End Get
            Set
                Me("filt6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property memory() As Boolean
            Get
                Return CType(Me("memory"),Boolean)
            End Get
            Set
                Me("memory") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Horse")>  _
        Public Property horselabel() As String
            Get
                Return CType(Me("horselabel"),String)
            End Get
            Set
                Me("horselabel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property csvopen() As Boolean
            Get
                Return CType(Me("csvopen"),Boolean)
            End Get
            Set
                Me("csvopen") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property fibreset() As Boolean
            Get
                Return CType(Me("fibreset"),Boolean)
            End Get
            Set
                Me("fibreset") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property betlastbet() As Boolean
            Get
                Return CType(Me("betlastbet"),Boolean)
            End Get
            Set
                Me("betlastbet") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property maria1() As Single
            Get
                Return CType(Me("maria1"),Single)
            End Get
            Set
                Me("maria1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property maria2() As Single
            Get
                Return CType(Me("maria2"),Single)
            End Get
            Set
                Me("maria2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property maria3() As Boolean
            Get
                Return CType(Me("maria3"),Boolean)
            End Get
            Set
                Me("maria3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property comonoff() As Boolean
            Get
                Return CType(Me("comonoff"),Boolean)
            End Get
            Set
                Me("comonoff") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property comlevel() As Single
            Get
                Return CType(Me("comlevel"),Single)
            End Get
            Set
                Me("comlevel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property bookie1() As Single
            Get
                Return CType(Me("bookie1"),Single)
            End Get
            Set
                Me("bookie1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property bookie2() As Single
            Get
                Return CType(Me("bookie2"),Single)
            End Get
            Set
                Me("bookie2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property xyZ1() As Single
            Get
                Return CType(Me("xyZ1"),Single)
            End Get
            Set
                Me("xyZ1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property xyZ2() As Single
            Get
                Return CType(Me("xyZ2"),Single)
            End Get
            Set
                Me("xyZ2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property xyZ3() As Single
            Get
                Return CType(Me("xyZ3"),Single)
            End Get
            Set
                Me("xyZ3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property xyZ4() As Single
            Get
                Return CType(Me("xyZ4"),Single)
            End Get
            Set
                Me("xyZ4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property xyZ5() As Single
            Get
                Return CType(Me("xyZ5"),Single)
            End Get
            Set
                Me("xyZ5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("6")>  _
        Public Property xyZ6() As Single
            Get
                Return CType(Me("xyZ6"),Single)
            End Get
            Set
                Me("xyZ6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("7")>  _
        Public Property xyZ7() As Single
            Get
                Return CType(Me("xyZ7"),Single)
            End Get
            Set
                Me("xyZ7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("8")>  _
        Public Property xyZ8() As Single
            Get
                Return CType(Me("xyZ8"),Single)
            End Get
            Set
                Me("xyZ8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("9")>  _
        Public Property xyZ9() As Single
            Get
                Return CType(Me("xyZ9"),Single)
            End Get
            Set
                Me("xyZ9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property xyZ10() As Single
            Get
                Return CType(Me("xyZ10"),Single)
            End Get
            Set
                Me("xyZ10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("11")>  _
        Public Property xyZ11() As Single
            Get
                Return CType(Me("xyZ11"),Single)
            End Get
            Set
                Me("xyZ11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("12")>  _
        Public Property xyZ12() As Single
            Get
                Return CType(Me("xyZ12"),Single)
            End Get
            Set
                Me("xyZ12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("13")>  _
        Public Property xyZ13() As Single
            Get
                Return CType(Me("xyZ13"),Single)
            End Get
            Set
                Me("xyZ13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("14")>  _
        Public Property xyZ14() As Single
            Get
                Return CType(Me("xyZ14"),Single)
            End Get
            Set
                Me("xyZ14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("15")>  _
        Public Property xyZ15() As Single
            Get
                Return CType(Me("xyZ15"),Single)
            End Get
            Set
                Me("xyZ15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("16")>  _
        Public Property xyZ16() As Single
            Get
                Return CType(Me("xyZ16"),Single)
            End Get
            Set
                Me("xyZ16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("17")>  _
        Public Property xyZ17() As Single
            Get
                Return CType(Me("xyZ17"),Single)
            End Get
            Set
                Me("xyZ17") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("18")>  _
        Public Property xyZ18() As Single
            Get
                Return CType(Me("xyZ18"),Single)
            End Get
            Set
                Me("xyZ18") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("19")>  _
        Public Property xyZ19() As Single
            Get
                Return CType(Me("xyZ19"),Single)
            End Get
            Set
                Me("xyZ19") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property xyZ20() As Single
            Get
                Return CType(Me("xyZ20"),Single)
            End Get
            Set
                Me("xyZ20") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property xyZwin() As Integer
            Get
                Return CType(Me("xyZwin"),Integer)
            End Get
            Set
                Me("xyZwin") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property xyZlose() As Integer
            Get
                Return CType(Me("xyZlose"),Integer)
            End Get
            Set
                Me("xyZlose") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property xyZseq() As Integer
            Get
                Return CType(Me("xyZseq"),Integer)
            End Get
            Set
                Me("xyZseq") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property bladder2() As Integer
            Get
                Return CType(Me("bladder2"),Integer)
            End Get
            Set
                Me("bladder2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property laykelly1() As String
            Get
                Return CType(Me("laykelly1"),String)
            End Get
            Set
                Me("laykelly1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property laykelly2() As Single
            Get
                Return CType(Me("laykelly2"),Single)
            End Get
            Set
                Me("laykelly2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1000")>  _
        Public Property laykelly3() As Single
            Get
                Return CType(Me("laykelly3"),Single)
            End Get
            Set
                Me("laykelly3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property laykelly4() As Boolean
            Get
                Return CType(Me("laykelly4"),Boolean)
            End Get
            Set
                Me("laykelly4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property percent3() As Boolean
            Get
                Return CType(Me("percent3"),Boolean)
            End Get
            Set
                Me("percent3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("White")>  _
        Public Property bgraphcolour() As Global.System.Drawing.Color
            Get
                Return CType(Me("bgraphcolour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("bgraphcolour") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property blinewidth() As Integer
            Get
                Return CType(Me("blinewidth"),Integer)
            End Get
            Set
                Me("blinewidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("White")>  _
        Public Property laybgraphcolour() As Global.System.Drawing.Color
            Get
                Return CType(Me("laybgraphcolour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("laybgraphcolour") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property llinewidth() As Integer
            Get
                Return CType(Me("llinewidth"),Integer)
            End Get
            Set
                Me("llinewidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property laypercent3() As Boolean
            Get
                Return CType(Me("laypercent3"),Boolean)
            End Get
            Set
                Me("laypercent3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1000")>  _
        Public Property hipro3() As Single
            Get
                Return CType(Me("hipro3"),Single)
            End Get
            Set
                Me("hipro3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property hipro4() As Single
            Get
                Return CType(Me("hipro4"),Single)
            End Get
            Set
                Me("hipro4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property hipro5() As Boolean
            Get
                Return CType(Me("hipro5"),Boolean)
            End Get
            Set
                Me("hipro5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property proratchetbox() As Boolean
            Get
                Return CType(Me("proratchetbox"),Boolean)
            End Get
            Set
                Me("proratchetbox") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property proadvancedstart() As String
            Get
                Return CType(Me("proadvancedstart"),String)
            End Get
            Set
                Me("proadvancedstart") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property proadvancedpercent() As String
            Get
                Return CType(Me("proadvancedpercent"),String)
            End Get
            Set
                Me("proadvancedpercent") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property laymixreverse() As Boolean
            Get
                Return CType(Me("laymixreverse"),Boolean)
            End Get
            Set
                Me("laymixreverse") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property labreversemode() As Boolean
            Get
                Return CType(Me("labreversemode"),Boolean)
            End Get
            Set
                Me("labreversemode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property useminmaxs() As Boolean
            Get
                Return CType(Me("useminmaxs"),Boolean)
            End Get
            Set
                Me("useminmaxs") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property minstakes() As Single
            Get
                Return CType(Me("minstakes"),Single)
            End Get
            Set
                Me("minstakes") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property maxstakes() As Single
            Get
                Return CType(Me("maxstakes"),Single)
            End Get
            Set
                Me("maxstakes") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property layminstakes() As Single
            Get
                Return CType(Me("layminstakes"),Single)
            End Get
            Set
                Me("layminstakes") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property laymaxstakes() As Single
            Get
                Return CType(Me("laymaxstakes"),Single)
            End Get
            Set
                Me("laymaxstakes") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property bwstring() As String
            Get
                Return CType(Me("bwstring"),String)
            End Get
            Set
                Me("bwstring") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property lwstring() As String
            Get
                Return CType(Me("lwstring"),String)
            End Get
            Set
                Me("lwstring") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property epstring1() As String
            Get
                Return CType(Me("epstring1"),String)
            End Get
            Set
                Me("epstring1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property epstring2() As String
            Get
                Return CType(Me("epstring2"),String)
            End Get
            Set
                Me("epstring2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property epstring3() As String
            Get
                Return CType(Me("epstring3"),String)
            End Get
            Set
                Me("epstring3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property epstring4() As String
            Get
                Return CType(Me("epstring4"),String)
            End Get
            Set
                Me("epstring4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property backequals() As Boolean
            Get
                Return CType(Me("backequals"),Boolean)
            End Get
            Set
                Me("backequals") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property layequals() As Boolean
            Get
                Return CType(Me("layequals"),Boolean)
            End Get
            Set
                Me("layequals") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ewsysnumber() As Integer
            Get
                Return CType(Me("ewsysnumber"),Integer)
            End Get
            Set
                Me("ewsysnumber") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property backstart() As Integer
            Get
                Return CType(Me("backstart"),Integer)
            End Get
            Set
                Me("backstart") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property ewstake() As Single
            Get
                Return CType(Me("ewstake"),Single)
            End Get
            Set
                Me("ewstake") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property ewstart() As Single
            Get
                Return CType(Me("ewstart"),Single)
            End Get
            Set
                Me("ewstart") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property ewn() As Integer
            Get
                Return CType(Me("ewn"),Integer)
            End Get
            Set
                Me("ewn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property unfinshedstring() As String
            Get
                Return CType(Me("unfinshedstring"),String)
            End Get
            Set
                Me("unfinshedstring") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property startnumber() As Integer
            Get
                Return CType(Me("startnumber"),Integer)
            End Get
            Set
                Me("startnumber") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property ewcombinedp() As Single
            Get
                Return CType(Me("ewcombinedp"),Single)
            End Get
            Set
                Me("ewcombinedp") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property ewcombineds() As Single
            Get
                Return CType(Me("ewcombineds"),Single)
            End Get
            Set
                Me("ewcombineds") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("40")>  _
        Public Property ewcombinedp1() As Integer
            Get
                Return CType(Me("ewcombinedp1"),Integer)
            End Get
            Set
                Me("ewcombinedp1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("60")>  _
        Public Property ewcombinedp2() As Integer
            Get
                Return CType(Me("ewcombinedp2"),Integer)
            End Get
            Set
                Me("ewcombinedp2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ewcombinedr() As Boolean
            Get
                Return CType(Me("ewcombinedr"),Boolean)
            End Get
            Set
                Me("ewcombinedr") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property adv1326start() As Single
            Get
                Return CType(Me("adv1326start"),Single)
            End Get
            Set
                Me("adv1326start") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property adv1326per() As Single
            Get
                Return CType(Me("adv1326per"),Single)
            End Get
            Set
                Me("adv1326per") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property adv1326ratchet() As Boolean
            Get
                Return CType(Me("adv1326ratchet"),Boolean)
            End Get
            Set
                Me("adv1326ratchet") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property adv1326lb() As Boolean
            Get
                Return CType(Me("adv1326lb"),Boolean)
            End Get
            Set
                Me("adv1326lb") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property infstartbank() As Single
            Get
                Return CType(Me("infstartbank"),Single)
            End Get
            Set
                Me("infstartbank") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property infpercent() As Single
            Get
                Return CType(Me("infpercent"),Single)
            End Get
            Set
                Me("infpercent") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property infwin() As Integer
            Get
                Return CType(Me("infwin"),Integer)
            End Get
            Set
                Me("infwin") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property inflose() As Integer
            Get
                Return CType(Me("inflose"),Integer)
            End Get
            Set
                Me("inflose") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property infwinpoints() As Single
            Get
                Return CType(Me("infwinpoints"),Single)
            End Get
            Set
                Me("infwinpoints") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property inflosepoints() As Single
            Get
                Return CType(Me("inflosepoints"),Single)
            End Get
            Set
                Me("inflosepoints") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property inflink() As Boolean
            Get
                Return CType(Me("inflink"),Boolean)
            End Get
            Set
                Me("inflink") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property lpstart() As Single
            Get
                Return CType(Me("lpstart"),Single)
            End Get
            Set
                Me("lpstart") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property lppercent() As Single
            Get
                Return CType(Me("lppercent"),Single)
            End Get
            Set
                Me("lppercent") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property lplinkswitch() As Boolean
            Get
                Return CType(Me("lplinkswitch"),Boolean)
            End Get
            Set
                Me("lplinkswitch") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property parlaypercent() As Single
            Get
                Return CType(Me("parlaypercent"),Single)
            End Get
            Set
                Me("parlaypercent") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property parlaystartbank() As Single
            Get
                Return CType(Me("parlaystartbank"),Single)
            End Get
            Set
                Me("parlaystartbank") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property parlayswitch() As Boolean
            Get
                Return CType(Me("parlayswitch"),Boolean)
            End Get
            Set
                Me("parlayswitch") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property dalembertstart() As Single
            Get
                Return CType(Me("dalembertstart"),Single)
            End Get
            Set
                Me("dalembertstart") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property dalembertpercent() As Single
            Get
                Return CType(Me("dalembertpercent"),Single)
            End Get
            Set
                Me("dalembertpercent") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property dalembertlink() As Boolean
            Get
                Return CType(Me("dalembertlink"),Boolean)
            End Get
            Set
                Me("dalembertlink") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property perliabratch() As Boolean
            Get
                Return CType(Me("perliabratch"),Boolean)
            End Get
            Set
                Me("perliabratch") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property perrecstart() As Single
            Get
                Return CType(Me("perrecstart"),Single)
            End Get
            Set
                Me("perrecstart") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property perrecpercent() As Single
            Get
                Return CType(Me("perrecpercent"),Single)
            End Get
            Set
                Me("perrecpercent") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property perrecamount() As Integer
            Get
                Return CType(Me("perrecamount"),Integer)
            End Get
            Set
                Me("perrecamount") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property perreccycle() As Integer
            Get
                Return CType(Me("perreccycle"),Integer)
            End Get
            Set
                Me("perreccycle") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property perreclink() As Boolean
            Get
                Return CType(Me("perreclink"),Boolean)
            End Get
            Set
                Me("perreclink") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property perrecbets() As Integer
            Get
                Return CType(Me("perrecbets"),Integer)
            End Get
            Set
                Me("perrecbets") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property perreccom() As Boolean
            Get
                Return CType(Me("perreccom"),Boolean)
            End Get
            Set
                Me("perreccom") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute(",")>  _
        Public Property listsep1() As String
            Get
                Return CType(Me("listsep1"),String)
            End Get
            Set
                Me("listsep1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute(";")>  _
        Public Property listsep2() As String
            Get
                Return CType(Me("listsep2"),String)
            End Get
            Set
                Me("listsep2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute(":")>  _
        Public Property listsep3() As String
            Get
                Return CType(Me("listsep3"),String)
            End Get
            Set
                Me("listsep3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("|")>  _
        Public Property listsep4() As String
            Get
                Return CType(Me("listsep4"),String)
            End Get
            Set
                Me("listsep4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property listsepno() As Integer
            Get
                Return CType(Me("listsepno"),Integer)
            End Get
            Set
                Me("listsepno") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property listsep6() As String
            Get
                Return CType(Me("listsep6"),String)
            End Get
            Set
                Me("listsep6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property csvheader() As Boolean
            Get
                Return CType(Me("csvheader"),Boolean)
            End Get
            Set
                Me("csvheader") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("9")>  _
        Public Property listsep5() As Integer
            Get
                Return CType(Me("listsep5"),Integer)
            End Get
            Set
                Me("listsep5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property exportsepno() As Integer
            Get
                Return CType(Me("exportsepno"),Integer)
            End Get
            Set
                Me("exportsepno") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property exportcsvheader() As Boolean
            Get
                Return CType(Me("exportcsvheader"),Boolean)
            End Get
            Set
                Me("exportcsvheader") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property exportother() As String
            Get
                Return CType(Me("exportother"),String)
            End Get
            Set
                Me("exportother") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property copypasteedit() As Boolean
            Get
                Return CType(Me("copypasteedit"),Boolean)
            End Get
            Set
                Me("copypasteedit") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property perrecinitialstake() As Boolean
            Get
                Return CType(Me("perrecinitialstake"),Boolean)
            End Get
            Set
                Me("perrecinitialstake") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property layladderreccom() As Boolean
            Get
                Return CType(Me("layladderreccom"),Boolean)
            End Get
            Set
                Me("layladderreccom") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property laylabo1() As Single
            Get
                Return CType(Me("laylabo1"),Single)
            End Get
            Set
                Me("laylabo1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("6")>  _
        Public Property laylabo2() As Single
            Get
                Return CType(Me("laylabo2"),Single)
            End Get
            Set
                Me("laylabo2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("21")>  _
        Public Property laylabo3() As Single
            Get
                Return CType(Me("laylabo3"),Single)
            End Get
            Set
                Me("laylabo3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property laylabo4() As Boolean
            Get
                Return CType(Me("laylabo4"),Boolean)
            End Get
            Set
                Me("laylabo4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property layxyZ1() As Single
            Get
                Return CType(Me("layxyZ1"),Single)
            End Get
            Set
                Me("layxyZ1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property layxyZ2() As Single
            Get
                Return CType(Me("layxyZ2"),Single)
            End Get
            Set
                Me("layxyZ2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property layxyZ3() As Single
            Get
                Return CType(Me("layxyZ3"),Single)
            End Get
            Set
                Me("layxyZ3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property layxyZ4() As Single
            Get
                Return CType(Me("layxyZ4"),Single)
            End Get
            Set
                Me("layxyZ4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property layxyZ5() As Single
            Get
                Return CType(Me("layxyZ5"),Single)
            End Get
            Set
                Me("layxyZ5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("6")>  _
        Public Property layxyZ6() As Single
            Get
                Return CType(Me("layxyZ6"),Single)
            End Get
            Set
                Me("layxyZ6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("7")>  _
        Public Property layxyZ7() As Single
            Get
                Return CType(Me("layxyZ7"),Single)
            End Get
            Set
                Me("layxyZ7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("8")>  _
        Public Property layxyZ8() As Single
            Get
                Return CType(Me("layxyZ8"),Single)
            End Get
            Set
                Me("layxyZ8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("9")>  _
        Public Property layxyZ9() As Single
            Get
                Return CType(Me("layxyZ9"),Single)
            End Get
            Set
                Me("layxyZ9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property layxyZ10() As Single
            Get
                Return CType(Me("layxyZ10"),Single)
            End Get
            Set
                Me("layxyZ10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("11")>  _
        Public Property layxyZ11() As Single
            Get
                Return CType(Me("layxyZ11"),Single)
            End Get
            Set
                Me("layxyZ11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("12")>  _
        Public Property layxyZ12() As Single
            Get
                Return CType(Me("layxyZ12"),Single)
            End Get
            Set
                Me("layxyZ12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("13")>  _
        Public Property layxyZ13() As Single
            Get
                Return CType(Me("layxyZ13"),Single)
            End Get
            Set
                Me("layxyZ13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("14")>  _
        Public Property layxyZ14() As Single
            Get
                Return CType(Me("layxyZ14"),Single)
            End Get
            Set
                Me("layxyZ14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("15")>  _
        Public Property layxyZ15() As Single
            Get
                Return CType(Me("layxyZ15"),Single)
            End Get
            Set
                Me("layxyZ15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("16")>  _
        Public Property layxyZ16() As Single
            Get
                Return CType(Me("layxyZ16"),Single)
            End Get
            Set
                Me("layxyZ16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("17")>  _
        Public Property layxyZ17() As Single
            Get
                Return CType(Me("layxyZ17"),Single)
            End Get
            Set
                Me("layxyZ17") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("18")>  _
        Public Property layxyZ18() As Single
            Get
                Return CType(Me("layxyZ18"),Single)
            End Get
            Set
                Me("layxyZ18") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("19")>  _
        Public Property layxyZ19() As Single
            Get
                Return CType(Me("layxyZ19"),Single)
            End Get
            Set
                Me("layxyZ19") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property layxyZ20() As Single
            Get
                Return CType(Me("layxyZ20"),Single)
            End Get
            Set
                Me("layxyZ20") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property layxyZwin() As Integer
            Get
                Return CType(Me("layxyZwin"),Integer)
            End Get
            Set
                Me("layxyZwin") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property layxyZlose() As Integer
            Get
                Return CType(Me("layxyZlose"),Integer)
            End Get
            Set
                Me("layxyZlose") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property layxyZseq() As Integer
            Get
                Return CType(Me("layxyZseq"),Integer)
            End Get
            Set
                Me("layxyZseq") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property upxinteger() As Boolean
            Get
                Return CType(Me("upxinteger"),Boolean)
            End Get
            Set
                Me("upxinteger") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property autowinstring() As String
            Get
                Return CType(Me("autowinstring"),String)
            End Get
            Set
                Me("autowinstring") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("LOST")>  _
        Public Property autolosestring() As String
            Get
                Return CType(Me("autolosestring"),String)
            End Get
            Set
                Me("autolosestring") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("60")>  _
        Public Property autotiming() As Integer
            Get
                Return CType(Me("autotiming"),Integer)
            End Get
            Set
                Me("autotiming") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200")>  _
        Public Property sleveladvstart() As Single
            Get
                Return CType(Me("sleveladvstart"),Single)
            End Get
            Set
                Me("sleveladvstart") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property sleveladvper() As Single
            Get
                Return CType(Me("sleveladvper"),Single)
            End Get
            Set
                Me("sleveladvper") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("50")>  _
        Public Property sleveladvx() As Single
            Get
                Return CType(Me("sleveladvx"),Single)
            End Get
            Set
                Me("sleveladvx") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property baminodds() As Single
            Get
                Return CType(Me("baminodds"),Single)
            End Get
            Set
                Me("baminodds") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property bamaxodds() As Single
            Get
                Return CType(Me("bamaxodds"),Single)
            End Get
            Set
                Me("bamaxodds") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property slayperliabman() As Boolean
            Get
                Return CType(Me("slayperliabman"),Boolean)
            End Get
            Set
                Me("slayperliabman") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property slayperman() As Boolean
            Get
                Return CType(Me("slayperman"),Boolean)
            End Get
            Set
                Me("slayperman") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property backpermanual() As Boolean
            Get
                Return CType(Me("backpermanual"),Boolean)
            End Get
            Set
                Me("backpermanual") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property bastartnumber() As Integer
            Get
                Return CType(Me("bastartnumber"),Integer)
            End Get
            Set
                Me("bastartnumber") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property betsystem() As Integer
            Get
                Return CType(Me("betsystem"),Integer)
            End Get
            Set
                Me("betsystem") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property str1() As String
            Get
                Return CType(Me("str1"),String)
            End Get
            Set
                Me("str1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property str2() As String
            Get
                Return CType(Me("str2"),String)
            End Get
            Set
                Me("str2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property str3() As String
            Get
                Return CType(Me("str3"),String)
            End Get
            Set
                Me("str3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property str4() As String
            Get
                Return CType(Me("str4"),String)
            End Get
            Set
                Me("str4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property str5() As String
            Get
                Return CType(Me("str5"),String)
            End Get
            Set
                Me("str5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("6")>  _
        Public Property str6() As String
            Get
                Return CType(Me("str6"),String)
            End Get
            Set
                Me("str6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property strno() As Integer
            Get
                Return CType(Me("strno"),Integer)
            End Get
            Set
                Me("strno") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property bettimer() As Boolean
            Get
                Return CType(Me("bettimer"),Boolean)
            End Get
            Set
                Me("bettimer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("600")>  _
        Public Property betlimit() As Integer
            Get
                Return CType(Me("betlimit"),Integer)
            End Get
            Set
                Me("betlimit") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property favno() As Integer
            Get
                Return CType(Me("favno"),Integer)
            End Get
            Set
                Me("favno") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property bookielink() As Boolean
            Get
                Return CType(Me("bookielink"),Boolean)
            End Get
            Set
                Me("bookielink") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Slot2")>  _
        Public Property profile2() As String
            Get
                Return CType(Me("profile2"),String)
            End Get
            Set
                Me("profile2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Slot3")>  _
        Public Property profile3() As String
            Get
                Return CType(Me("profile3"),String)
            End Get
            Set
                Me("profile3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Slot4")>  _
        Public Property profile4() As String
            Get
                Return CType(Me("profile4"),String)
            End Get
            Set
                Me("profile4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Slot5")>  _
        Public Property profile5() As String
            Get
                Return CType(Me("profile5"),String)
            End Get
            Set
                Me("profile5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property tickcheck() As Boolean
            Get
                Return CType(Me("tickcheck"),Boolean)
            End Get
            Set
                Me("tickcheck") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property tickgap() As Integer
            Get
                Return CType(Me("tickgap"),Integer)
            End Get
            Set
                Me("tickgap") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("25")>  _
        Public Property clock() As Integer
            Get
                Return CType(Me("clock"),Integer)
            End Get
            Set
                Me("clock") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property oddslower() As Single
            Get
                Return CType(Me("oddslower"),Single)
            End Get
            Set
                Me("oddslower") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("6")>  _
        Public Property oddsupper() As Single
            Get
                Return CType(Me("oddsupper"),Single)
            End Get
            Set
                Me("oddsupper") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3.5")>  _
        Public Property marial1() As Single
            Get
                Return CType(Me("marial1"),Single)
            End Get
            Set
                Me("marial1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("7.5")>  _
        Public Property marial2() As Single
            Get
                Return CType(Me("marial2"),Single)
            End Get
            Set
                Me("marial2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("11")>  _
        Public Property marial3() As Single
            Get
                Return CType(Me("marial3"),Single)
            End Get
            Set
                Me("marial3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200")>  _
        Public Property advfixed2() As Single
            Get
                Return CType(Me("advfixed2"),Single)
            End Get
            Set
                Me("advfixed2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property advfixed3() As Single
            Get
                Return CType(Me("advfixed3"),Single)
            End Get
            Set
                Me("advfixed3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property advfixed4() As Boolean
            Get
                Return CType(Me("advfixed4"),Boolean)
            End Get
            Set
                Me("advfixed4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Timed Out - ASSUME LOSS")>  _
        Public Property bettimerstring() As String
            Get
                Return CType(Me("bettimerstring"),String)
            End Get
            Set
                Me("bettimerstring") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property mariap1() As Single
            Get
                Return CType(Me("mariap1"),Single)
            End Get
            Set
                Me("mariap1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.6")>  _
        Public Property mariap2() As Single
            Get
                Return CType(Me("mariap2"),Single)
            End Get
            Set
                Me("mariap2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property matchcheck() As Boolean
            Get
                Return CType(Me("matchcheck"),Boolean)
            End Get
            Set
                Me("matchcheck") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1000")>  _
        Public Property matchamount() As Single
            Get
                Return CType(Me("matchamount"),Single)
            End Get
            Set
                Me("matchamount") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property build1() As Integer
            Get
                Return CType(Me("build1"),Integer)
            End Get
            Set
                Me("build1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property build2() As Integer
            Get
                Return CType(Me("build2"),Integer)
            End Get
            Set
                Me("build2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property build3() As Integer
            Get
                Return CType(Me("build3"),Integer)
            End Get
            Set
                Me("build3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property build4() As Integer
            Get
                Return CType(Me("build4"),Integer)
            End Get
            Set
                Me("build4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property buildno() As Integer
            Get
                Return CType(Me("buildno"),Integer)
            End Get
            Set
                Me("buildno") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property build11() As Integer
            Get
                Return CType(Me("build11"),Integer)
            End Get
            Set
                Me("build11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property build22() As Integer
            Get
                Return CType(Me("build22"),Integer)
            End Get
            Set
                Me("build22") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property build33() As Integer
            Get
                Return CType(Me("build33"),Integer)
            End Get
            Set
                Me("build33") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property build44() As Integer
            Get
                Return CType(Me("build44"),Integer)
            End Get
            Set
                Me("build44") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property build111() As Single
            Get
                Return CType(Me("build111"),Single)
            End Get
            Set
                Me("build111") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property build222() As Single
            Get
                Return CType(Me("build222"),Single)
            End Get
            Set
                Me("build222") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property build333() As Single
            Get
                Return CType(Me("build333"),Single)
            End Get
            Set
                Me("build333") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property build444() As Single
            Get
                Return CType(Me("build444"),Single)
            End Get
            Set
                Me("build444") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.4")>  _
        Public Property mariap3() As Single
            Get
                Return CType(Me("mariap3"),Single)
            End Get
            Set
                Me("mariap3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property recstart() As Single
            Get
                Return CType(Me("recstart"),Single)
            End Get
            Set
                Me("recstart") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property recpercent() As Single
            Get
                Return CType(Me("recpercent"),Single)
            End Get
            Set
                Me("recpercent") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property recamount() As Single
            Get
                Return CType(Me("recamount"),Single)
            End Get
            Set
                Me("recamount") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property reclink() As Boolean
            Get
                Return CType(Me("reclink"),Boolean)
            End Get
            Set
                Me("reclink") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property recbets() As Integer
            Get
                Return CType(Me("recbets"),Integer)
            End Get
            Set
                Me("recbets") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property reccycle() As Integer
            Get
                Return CType(Me("reccycle"),Integer)
            End Get
            Set
                Me("reccycle") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property reccom() As Boolean
            Get
                Return CType(Me("reccom"),Boolean)
            End Get
            Set
                Me("reccom") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property recinitialstake() As Boolean
            Get
                Return CType(Me("recinitialstake"),Boolean)
            End Get
            Set
                Me("recinitialstake") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property datestamp() As Boolean
            Get
                Return CType(Me("datestamp"),Boolean)
            End Get
            Set
                Me("datestamp") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200")>  _
        Public Property sawstart() As Single
            Get
                Return CType(Me("sawstart"),Single)
            End Get
            Set
                Me("sawstart") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property sawtarget() As Single
            Get
                Return CType(Me("sawtarget"),Single)
            End Get
            Set
                Me("sawtarget") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property sawlink() As Boolean
            Get
                Return CType(Me("sawlink"),Boolean)
            End Get
            Set
                Me("sawlink") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200")>  _
        Public Property layupdownstart() As Single
            Get
                Return CType(Me("layupdownstart"),Single)
            End Get
            Set
                Me("layupdownstart") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property layupdownper() As Single
            Get
                Return CType(Me("layupdownper"),Single)
            End Get
            Set
                Me("layupdownper") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-20")>  _
        Public Property layupdownwin() As Integer
            Get
                Return CType(Me("layupdownwin"),Integer)
            End Get
            Set
                Me("layupdownwin") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property layupdownlose() As Integer
            Get
                Return CType(Me("layupdownlose"),Integer)
            End Get
            Set
                Me("layupdownlose") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property layupdownlb() As Boolean
            Get
                Return CType(Me("layupdownlb"),Boolean)
            End Get
            Set
                Me("layupdownlb") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property session1() As Integer
            Get
                Return CType(Me("session1"),Integer)
            End Get
            Set
                Me("session1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property session2() As Integer
            Get
                Return CType(Me("session2"),Integer)
            End Get
            Set
                Me("session2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property session3() As Integer
            Get
                Return CType(Me("session3"),Integer)
            End Get
            Set
                Me("session3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property sawstoploss() As Integer
            Get
                Return CType(Me("sawstoploss"),Integer)
            End Get
            Set
                Me("sawstoploss") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property fav1() As Integer
            Get
                Return CType(Me("fav1"),Integer)
            End Get
            Set
                Me("fav1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property fav2() As Integer
            Get
                Return CType(Me("fav2"),Integer)
            End Get
            Set
                Me("fav2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property fav3() As Integer
            Get
                Return CType(Me("fav3"),Integer)
            End Get
            Set
                Me("fav3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property fav4() As Integer
            Get
                Return CType(Me("fav4"),Integer)
            End Get
            Set
                Me("fav4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property fav11() As Integer
            Get
                Return CType(Me("fav11"),Integer)
            End Get
            Set
                Me("fav11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property fav22() As Integer
            Get
                Return CType(Me("fav22"),Integer)
            End Get
            Set
                Me("fav22") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property fav33() As Integer
            Get
                Return CType(Me("fav33"),Integer)
            End Get
            Set
                Me("fav33") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property fav44() As Integer
            Get
                Return CType(Me("fav44"),Integer)
            End Get
            Set
                Me("fav44") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property fav111() As Single
            Get
                Return CType(Me("fav111"),Single)
            End Get
            Set
                Me("fav111") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property fav222() As Single
            Get
                Return CType(Me("fav222"),Single)
            End Get
            Set
                Me("fav222") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property fav333() As Single
            Get
                Return CType(Me("fav333"),Single)
            End Get
            Set
                Me("fav333") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property fav444() As Single
            Get
                Return CType(Me("fav444"),Single)
            End Get
            Set
                Me("fav444") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property favnumber() As Integer
            Get
                Return CType(Me("favnumber"),Integer)
            End Get
            Set
                Me("favnumber") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property sawreccom() As Boolean
            Get
                Return CType(Me("sawreccom"),Boolean)
            End Get
            Set
                Me("sawreccom") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property timecontrol() As Boolean
            Get
                Return CType(Me("timecontrol"),Boolean)
            End Get
            Set
                Me("timecontrol") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property timecontrol2() As Integer
            Get
                Return CType(Me("timecontrol2"),Integer)
            End Get
            Set
                Me("timecontrol2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("22")>  _
        Public Property timecontrol3() As Integer
            Get
                Return CType(Me("timecontrol3"),Integer)
            End Get
            Set
                Me("timecontrol3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Slot6")>  _
        Public Property profile6() As String
            Get
                Return CType(Me("profile6"),String)
            End Get
            Set
                Me("profile6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Slot7")>  _
        Public Property profile7() As String
            Get
                Return CType(Me("profile7"),String)
            End Get
            Set
                Me("profile7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("e")>  _
        Public Property stringfilt5() As String
            Get
                Return CType(Me("stringfilt5"),String)
            End Get
            Set
                Me("stringfilt5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("f")>  _
        Public Property stringfilt6() As String
            Get
                Return CType(Me("stringfilt6"),String)
            End Get
            Set
                Me("stringfilt6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("g")>  _
        Public Property stringfilt7() As String
            Get
                Return CType(Me("stringfilt7"),String)
            End Get
            Set
                Me("stringfilt7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("h")>  _
        Public Property stringfilt8() As String
            Get
                Return CType(Me("stringfilt8"),String)
            End Get
            Set
                Me("stringfilt8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200")>  _
        Public Property rollbank() As Single
            Get
                Return CType(Me("rollbank"),Single)
            End Get
            Set
                Me("rollbank") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property rollper() As Single
            Get
                Return CType(Me("rollper"),Single)
            End Get
            Set
                Me("rollper") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property rolllink() As Boolean
            Get
                Return CType(Me("rolllink"),Boolean)
            End Get
            Set
                Me("rolllink") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("980")>  _
        Public Property marial4() As Single
            Get
                Return CType(Me("marial4"),Single)
            End Get
            Set
                Me("marial4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("990")>  _
        Public Property marial5() As Single
            Get
                Return CType(Me("marial5"),Single)
            End Get
            Set
                Me("marial5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1000")>  _
        Public Property marial6() As Single
            Get
                Return CType(Me("marial6"),Single)
            End Get
            Set
                Me("marial6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.2")>  _
        Public Property mariap4() As Single
            Get
                Return CType(Me("mariap4"),Single)
            End Get
            Set
                Me("mariap4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.1")>  _
        Public Property mariap5() As Single
            Get
                Return CType(Me("mariap5"),Single)
            End Get
            Set
                Me("mariap5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.05")>  _
        Public Property mariap6() As Single
            Get
                Return CType(Me("mariap6"),Single)
            End Get
            Set
                Me("mariap6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mariabands() As Boolean
            Get
                Return CType(Me("mariabands"),Boolean)
            End Get
            Set
                Me("mariabands") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property rollanal() As Boolean
            Get
                Return CType(Me("rollanal"),Boolean)
            End Get
            Set
                Me("rollanal") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property mliab1() As Single
            Get
                Return CType(Me("mliab1"),Single)
            End Get
            Set
                Me("mliab1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property mliab2() As Single
            Get
                Return CType(Me("mliab2"),Single)
            End Get
            Set
                Me("mliab2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mliab3() As Boolean
            Get
                Return CType(Me("mliab3"),Boolean)
            End Get
            Set
                Me("mliab3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property mliabp1() As Single
            Get
                Return CType(Me("mliabp1"),Single)
            End Get
            Set
                Me("mliabp1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.6")>  _
        Public Property mliabp2() As Single
            Get
                Return CType(Me("mliabp2"),Single)
            End Get
            Set
                Me("mliabp2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.3")>  _
        Public Property mliabp3() As Single
            Get
                Return CType(Me("mliabp3"),Single)
            End Get
            Set
                Me("mliabp3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3.5")>  _
        Public Property mliabl1() As Single
            Get
                Return CType(Me("mliabl1"),Single)
            End Get
            Set
                Me("mliabl1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("7.5")>  _
        Public Property mliabl2() As Single
            Get
                Return CType(Me("mliabl2"),Single)
            End Get
            Set
                Me("mliabl2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("11")>  _
        Public Property mliabl3() As Single
            Get
                Return CType(Me("mliabl3"),Single)
            End Get
            Set
                Me("mliabl3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property favpercheck() As Boolean
            Get
                Return CType(Me("favpercheck"),Boolean)
            End Get
            Set
                Me("favpercheck") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property favpervalue() As Integer
            Get
                Return CType(Me("favpervalue"),Integer)
            End Get
            Set
                Me("favpervalue") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property buildfav1() As Boolean
            Get
                Return CType(Me("buildfav1"),Boolean)
            End Get
            Set
                Me("buildfav1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property buildfav2() As Integer
            Get
                Return CType(Me("buildfav2"),Integer)
            End Get
            Set
                Me("buildfav2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property bwdon() As Boolean
            Get
                Return CType(Me("bwdon"),Boolean)
            End Get
            Set
                Me("bwdon") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2.1")>  _
        Public Property so1() As Decimal
            Get
                Return CType(Me("so1"),Decimal)
            End Get
            Set
                Me("so1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2.2")>  _
        Public Property so2() As Decimal
            Get
                Return CType(Me("so2"),Decimal)
            End Get
            Set
                Me("so2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2.3")>  _
        Public Property so3() As Decimal
            Get
                Return CType(Me("so3"),Decimal)
            End Get
            Set
                Me("so3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2.6")>  _
        Public Property so4() As Decimal
            Get
                Return CType(Me("so4"),Decimal)
            End Get
            Set
                Me("so4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3.0")>  _
        Public Property so5() As Decimal
            Get
                Return CType(Me("so5"),Decimal)
            End Get
            Set
                Me("so5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3.2")>  _
        Public Property so6() As Decimal
            Get
                Return CType(Me("so6"),Decimal)
            End Get
            Set
                Me("so6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3.5")>  _
        Public Property so7() As Decimal
            Get
                Return CType(Me("so7"),Decimal)
            End Get
            Set
                Me("so7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4.0")>  _
        Public Property so8() As Decimal
            Get
                Return CType(Me("so8"),Decimal)
            End Get
            Set
                Me("so8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4.5")>  _
        Public Property so9() As Decimal
            Get
                Return CType(Me("so9"),Decimal)
            End Get
            Set
                Me("so9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5.5")>  _
        Public Property so10() As Decimal
            Get
                Return CType(Me("so10"),Decimal)
            End Get
            Set
                Me("so10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("7")>  _
        Public Property so11() As Decimal
            Get
                Return CType(Me("so11"),Decimal)
            End Get
            Set
                Me("so11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("13")>  _
        Public Property so12() As Decimal
            Get
                Return CType(Me("so12"),Decimal)
            End Get
            Set
                Me("so12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("13")>  _
        Public Property so13() As Decimal
            Get
                Return CType(Me("so13"),Decimal)
            End Get
            Set
                Me("so13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property rt21() As Single
            Get
                Return CType(Me("rt21"),Single)
            End Get
            Set
                Me("rt21") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property rt22() As Single
            Get
                Return CType(Me("rt22"),Single)
            End Get
            Set
                Me("rt22") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property rt23() As Integer
            Get
                Return CType(Me("rt23"),Integer)
            End Get
            Set
                Me("rt23") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property rt24() As Boolean
            Get
                Return CType(Me("rt24"),Boolean)
            End Get
            Set
                Me("rt24") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property setstake() As Boolean
            Get
                Return CType(Me("setstake"),Boolean)
            End Get
            Set
                Me("setstake") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("None")>  _
        Public Property stringfilt9() As String
            Get
                Return CType(Me("stringfilt9"),String)
            End Get
            Set
                Me("stringfilt9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("None")>  _
        Public Property stringfilt10() As String
            Get
                Return CType(Me("stringfilt10"),String)
            End Get
            Set
                Me("stringfilt10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("None")>  _
        Public Property stringfilt11() As String
            Get
                Return CType(Me("stringfilt11"),String)
            End Get
            Set
                Me("stringfilt11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("None")>  _
        Public Property stringfilt12() As String
            Get
                Return CType(Me("stringfilt12"),String)
            End Get
            Set
                Me("stringfilt12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("None")>  _
        Public Property stringfilt13() As String
            Get
                Return CType(Me("stringfilt13"),String)
            End Get
            Set
                Me("stringfilt13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("None")>  _
        Public Property stringfilt14() As String
            Get
                Return CType(Me("stringfilt14"),String)
            End Get
            Set
                Me("stringfilt14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("None")>  _
        Public Property stringfilt15() As String
            Get
                Return CType(Me("stringfilt15"),String)
            End Get
            Set
                Me("stringfilt15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("None")>  _
        Public Property stringfilt16() As String
            Get
                Return CType(Me("stringfilt16"),String)
            End Get
            Set
                Me("stringfilt16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property random1() As Integer
            Get
                Return CType(Me("random1"),Integer)
            End Get
            Set
                Me("random1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("25")>  _
        Public Property random2() As Integer
            Get
                Return CType(Me("random2"),Integer)
            End Get
            Set
                Me("random2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property random3() As Single
            Get
                Return CType(Me("random3"),Single)
            End Get
            Set
                Me("random3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property random4() As Single
            Get
                Return CType(Me("random4"),Single)
            End Get
            Set
                Me("random4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property random5() As Single
            Get
                Return CType(Me("random5"),Single)
            End Get
            Set
                Me("random5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("40")>  _
        Public Property random6() As Single
            Get
                Return CType(Me("random6"),Single)
            End Get
            Set
                Me("random6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property baminrun() As Integer
            Get
                Return CType(Me("baminrun"),Integer)
            End Get
            Set
                Me("baminrun") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property bamaxrun() As Integer
            Get
                Return CType(Me("bamaxrun"),Integer)
            End Get
            Set
                Me("bamaxrun") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("LOST")>  _
        Public Property autowinstring2() As String
            Get
                Return CType(Me("autowinstring2"),String)
            End Get
            Set
                Me("autowinstring2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property autolosestring2() As String
            Get
                Return CType(Me("autolosestring2"),String)
            End Get
            Set
                Me("autolosestring2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property fibstarts() As Single
            Get
                Return CType(Me("fibstarts"),Single)
            End Get
            Set
                Me("fibstarts") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property fibpers() As Single
            Get
                Return CType(Me("fibpers"),Single)
            End Get
            Set
                Me("fibpers") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property secstart() As Single
            Get
                Return CType(Me("secstart"),Single)
            End Get
            Set
                Me("secstart") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property rootstart() As Single
            Get
                Return CType(Me("rootstart"),Single)
            End Get
            Set
                Me("rootstart") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property rootper() As Single
            Get
                Return CType(Me("rootper"),Single)
            End Get
            Set
                Me("rootper") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property labstartbank() As Single
            Get
                Return CType(Me("labstartbank"),Single)
            End Get
            Set
                Me("labstartbank") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property xyzstart() As Single
            Get
                Return CType(Me("xyzstart"),Single)
            End Get
            Set
                Me("xyzstart") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property xyzper() As Single
            Get
                Return CType(Me("xyzper"),Single)
            End Get
            Set
                Me("xyzper") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property laylevelstart() As Single
            Get
                Return CType(Me("laylevelstart"),Single)
            End Get
            Set
                Me("laylevelstart") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property laylevelper() As Single
            Get
                Return CType(Me("laylevelper"),Single)
            End Get
            Set
                Me("laylevelper") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property layliabstart() As Single
            Get
                Return CType(Me("layliabstart"),Single)
            End Get
            Set
                Me("layliabstart") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property laymixstart() As Single
            Get
                Return CType(Me("laymixstart"),Single)
            End Get
            Set
                Me("laymixstart") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property layladderstart() As Single
            Get
                Return CType(Me("layladderstart"),Single)
            End Get
            Set
                Me("layladderstart") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property layladderper() As Single
            Get
                Return CType(Me("layladderper"),Single)
            End Get
            Set
                Me("layladderper") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property lay14start() As Single
            Get
                Return CType(Me("lay14start"),Single)
            End Get
            Set
                Me("lay14start") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property lay14per() As Single
            Get
                Return CType(Me("lay14per"),Single)
            End Get
            Set
                Me("lay14per") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property laylabstart() As Single
            Get
                Return CType(Me("laylabstart"),Single)
            End Get
            Set
                Me("laylabstart") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property layxyzstart() As Single
            Get
                Return CType(Me("layxyzstart"),Single)
            End Get
            Set
                Me("layxyzstart") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property layxyzper() As Single
            Get
                Return CType(Me("layxyzper"),Single)
            End Get
            Set
                Me("layxyzper") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property session4() As Single
            Get
                Return CType(Me("session4"),Single)
            End Get
            Set
                Me("session4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("None")>  _
        Public Property email() As String
            Get
                Return CType(Me("email"),String)
            End Get
            Set
                Me("email") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("980")>  _
        Public Property mliab4() As Single
            Get
                Return CType(Me("mliab4"),Single)
            End Get
            Set
                Me("mliab4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("990")>  _
        Public Property mliab5() As Single
            Get
                Return CType(Me("mliab5"),Single)
            End Get
            Set
                Me("mliab5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1000")>  _
        Public Property mliab6() As Single
            Get
                Return CType(Me("mliab6"),Single)
            End Get
            Set
                Me("mliab6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.2")>  _
        Public Property mliabp4() As Single
            Get
                Return CType(Me("mliabp4"),Single)
            End Get
            Set
                Me("mliabp4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.1")>  _
        Public Property mliabp5() As Single
            Get
                Return CType(Me("mliabp5"),Single)
            End Get
            Set
                Me("mliabp5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.05")>  _
        Public Property mliabp6() As Single
            Get
                Return CType(Me("mliabp6"),Single)
            End Get
            Set
                Me("mliabp6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mliabbands() As Boolean
            Get
                Return CType(Me("mliabbands"),Boolean)
            End Get
            Set
                Me("mliabbands") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property inplayc() As Boolean
            Get
                Return CType(Me("inplayc"),Boolean)
            End Get
            Set
                Me("inplayc") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property select1() As Integer
            Get
                Return CType(Me("select1"),Integer)
            End Get
            Set
                Me("select1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property select2() As Integer
            Get
                Return CType(Me("select2"),Integer)
            End Get
            Set
                Me("select2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property kellyliab() As Boolean
            Get
                Return CType(Me("kellyliab"),Boolean)
            End Get
            Set
                Me("kellyliab") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property proint() As Boolean
            Get
                Return CType(Me("proint"),Boolean)
            End Get
            Set
                Me("proint") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property hightorque1() As Single
            Get
                Return CType(Me("hightorque1"),Single)
            End Get
            Set
                Me("hightorque1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property hightorque2() As Single
            Get
                Return CType(Me("hightorque2"),Single)
            End Get
            Set
                Me("hightorque2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property hightorque3() As Integer
            Get
                Return CType(Me("hightorque3"),Integer)
            End Get
            Set
                Me("hightorque3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property hightorque4() As Boolean
            Get
                Return CType(Me("hightorque4"),Boolean)
            End Get
            Set
                Me("hightorque4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property hightorque5() As Boolean
            Get
                Return CType(Me("hightorque5"),Boolean)
            End Get
            Set
                Me("hightorque5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Not Set")>  _
        Public Property savestring() As String
            Get
                Return CType(Me("savestring"),String)
            End Get
            Set
                Me("savestring") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property savetype() As Integer
            Get
                Return CType(Me("savetype"),Integer)
            End Get
            Set
                Me("savetype") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property logging() As Boolean
            Get
                Return CType(Me("logging"),Boolean)
            End Get
            Set
                Me("logging") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property updateodds() As Boolean
            Get
                Return CType(Me("updateodds"),Boolean)
            End Get
            Set
                Me("updateodds") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property finalcheck() As Integer
            Get
                Return CType(Me("finalcheck"),Integer)
            End Get
            Set
                Me("finalcheck") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property updatebet() As Integer
            Get
                Return CType(Me("updatebet"),Integer)
            End Get
            Set
                Me("updatebet") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property percentwd() As Boolean
            Get
                Return CType(Me("percentwd"),Boolean)
            End Get
            Set
                Me("percentwd") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3000")>  _
        Public Property ewcombinedrecalc() As Integer
            Get
                Return CType(Me("ewcombinedrecalc"),Integer)
            End Get
            Set
                Me("ewcombinedrecalc") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("A1")>  _
        Public Property cellno() As String
            Get
                Return CType(Me("cellno"),String)
            End Get
            Set
                Me("cellno") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property alternaterows() As Integer
            Get
                Return CType(Me("alternaterows"),Integer)
            End Get
            Set
                Me("alternaterows") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("White")>  _
        Public Property backgroundcolour() As Global.System.Drawing.Color
            Get
                Return CType(Me("backgroundcolour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("backgroundcolour") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property gridlines() As Boolean
            Get
                Return CType(Me("gridlines"),Boolean)
            End Get
            Set
                Me("gridlines") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Level")>  _
        Public Property selectedback() As String
            Get
                Return CType(Me("selectedback"),String)
            End Get
            Set
                Me("selectedback") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Lay Level")>  _
        Public Property selectedlay() As String
            Get
                Return CType(Me("selectedlay"),String)
            End Get
            Set
                Me("selectedlay") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("EW Level")>  _
        Public Property selectedew() As String
            Get
                Return CType(Me("selectedew"),String)
            End Get
            Set
                Me("selectedew") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property customback() As Global.System.Collections.ArrayList
            Get
                Return CType(Me("customback"),Global.System.Collections.ArrayList)
            End Get
            Set
                Me("customback") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property customlay() As Global.System.Collections.ArrayList
            Get
                Return CType(Me("customlay"),Global.System.Collections.ArrayList)
            End Get
            Set
                Me("customlay") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property profilearray() As Global.System.Collections.ArrayList
            Get
                Return CType(Me("profilearray"),Global.System.Collections.ArrayList)
            End Get
            Set
                Me("profilearray") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200")>  _
        Public Property recthreestartbank() As Single
            Get
                Return CType(Me("recthreestartbank"),Single)
            End Get
            Set
                Me("recthreestartbank") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property recthreepercent() As Single
            Get
                Return CType(Me("recthreepercent"),Single)
            End Get
            Set
                Me("recthreepercent") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property recthreecycles() As Integer
            Get
                Return CType(Me("recthreecycles"),Integer)
            End Get
            Set
                Me("recthreecycles") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property recthreebets() As Integer
            Get
                Return CType(Me("recthreebets"),Integer)
            End Get
            Set
                Me("recthreebets") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property recthreerecover() As Single
            Get
                Return CType(Me("recthreerecover"),Single)
            End Get
            Set
                Me("recthreerecover") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property recthreecom() As Boolean
            Get
                Return CType(Me("recthreecom"),Boolean)
            End Get
            Set
                Me("recthreecom") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property recthreestake() As Boolean
            Get
                Return CType(Me("recthreestake"),Boolean)
            End Get
            Set
                Me("recthreestake") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property recthreedynamic() As Boolean
            Get
                Return CType(Me("recthreedynamic"),Boolean)
            End Get
            Set
                Me("recthreedynamic") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property bookiev2no() As Integer
            Get
                Return CType(Me("bookiev2no"),Integer)
            End Get
            Set
                Me("bookiev2no") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property bookiev2odds() As Single
            Get
                Return CType(Me("bookiev2odds"),Single)
            End Get
            Set
                Me("bookiev2odds") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200")>  _
        Public Property laygoffstart() As Single
            Get
                Return CType(Me("laygoffstart"),Single)
            End Get
            Set
                Me("laygoffstart") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property laygoffpercent() As Single
            Get
                Return CType(Me("laygoffpercent"),Single)
            End Get
            Set
                Me("laygoffpercent") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200")>  _
        Public Property laygofflarge() As Single
            Get
                Return CType(Me("laygofflarge"),Single)
            End Get
            Set
                Me("laygofflarge") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property laygoffswitch() As Boolean
            Get
                Return CType(Me("laygoffswitch"),Boolean)
            End Get
            Set
                Me("laygoffswitch") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property laygoffrecover() As Single
            Get
                Return CType(Me("laygoffrecover"),Single)
            End Get
            Set
                Me("laygoffrecover") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property lay14lastbet() As Boolean
            Get
                Return CType(Me("lay14lastbet"),Boolean)
            End Get
            Set
                Me("lay14lastbet") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property rowheaders() As Boolean
            Get
                Return CType(Me("rowheaders"),Boolean)
            End Get
            Set
                Me("rowheaders") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property favperon2() As Boolean
            Get
                Return CType(Me("favperon2"),Boolean)
            End Get
            Set
                Me("favperon2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property favpervalueb() As Integer
            Get
                Return CType(Me("favpervalueb"),Integer)
            End Get
            Set
                Me("favpervalueb") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property session5() As Single
            Get
                Return CType(Me("session5"),Single)
            End Get
            Set
                Me("session5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property oddslower2() As Single
            Get
                Return CType(Me("oddslower2"),Single)
            End Get
            Set
                Me("oddslower2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property oddsupper2() As Single
            Get
                Return CType(Me("oddsupper2"),Single)
            End Get
            Set
                Me("oddsupper2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property select3() As Integer
            Get
                Return CType(Me("select3"),Integer)
            End Get
            Set
                Me("select3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property select4() As Integer
            Get
                Return CType(Me("select4"),Integer)
            End Get
            Set
                Me("select4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property oddslower3() As Single
            Get
                Return CType(Me("oddslower3"),Single)
            End Get
            Set
                Me("oddslower3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property oddsupper3() As Single
            Get
                Return CType(Me("oddsupper3"),Single)
            End Get
            Set
                Me("oddsupper3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property favpercheck2() As Boolean
            Get
                Return CType(Me("favpercheck2"),Boolean)
            End Get
            Set
                Me("favpercheck2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property favpervaluec() As Single
            Get
                Return CType(Me("favpervaluec"),Single)
            End Get
            Set
                Me("favpervaluec") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property updateref() As Boolean
            Get
                Return CType(Me("updateref"),Boolean)
            End Get
            Set
                Me("updateref") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property applytsmimp() As Boolean
            Get
                Return CType(Me("applytsmimp"),Boolean)
            End Get
            Set
                Me("applytsmimp") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property applytsmexp() As Boolean
            Get
                Return CType(Me("applytsmexp"),Boolean)
            End Get
            Set
                Me("applytsmexp") = value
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
        Friend ReadOnly Property Settings() As Global.RENTELIO.My.MySettings
            Get
                Return Global.RENTELIO.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
