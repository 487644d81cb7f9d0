Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "8.0.0.0"),  _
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
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StoreGallery() As Boolean
            Get
                Return CType(Me("StoreGallery"),Boolean)
            End Get
            Set
                Me("StoreGallery") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StoreListingDesigner() As Boolean
            Get
                Return CType(Me("StoreListingDesigner"),Boolean)
            End Get
            Set
                Me("StoreListingDesigner") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StoreSubtitle() As Boolean
            Get
                Return CType(Me("StoreSubtitle"),Boolean)
            End Get
            Set
                Me("StoreSubtitle") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StoreBold() As Boolean
            Get
                Return CType(Me("StoreBold"),Boolean)
            End Get
            Set
                Me("StoreBold") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StoreHighlight() As Boolean
            Get
                Return CType(Me("StoreHighlight"),Boolean)
            End Get
            Set
                Me("StoreHighlight") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StoreFeatured() As Boolean
            Get
                Return CType(Me("StoreFeatured"),Boolean)
            End Get
            Set
                Me("StoreFeatured") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StoreBorder() As Boolean
            Get
                Return CType(Me("StoreBorder"),Boolean)
            End Get
            Set
                Me("StoreBorder") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property StorePayPal() As Boolean
            Get
                Return CType(Me("StorePayPal"),Boolean)
            End Get
            Set
                Me("StorePayPal") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StoreSupersize() As Boolean
            Get
                Return CType(Me("StoreSupersize"),Boolean)
            End Get
            Set
                Me("StoreSupersize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StorePicPack() As Boolean
            Get
                Return CType(Me("StorePicPack"),Boolean)
            End Get
            Set
                Me("StorePicPack") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StoreReferral() As Boolean
            Get
                Return CType(Me("StoreReferral"),Boolean)
            End Get
            Set
                Me("StoreReferral") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AuctionSupersize() As Boolean
            Get
                Return CType(Me("AuctionSupersize"),Boolean)
            End Get
            Set
                Me("AuctionSupersize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AuctionPicPack6() As Boolean
            Get
                Return CType(Me("AuctionPicPack6"),Boolean)
            End Get
            Set
                Me("AuctionPicPack6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AuctionPicPack12() As Boolean
            Get
                Return CType(Me("AuctionPicPack12"),Boolean)
            End Get
            Set
                Me("AuctionPicPack12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property AuctionPayPal() As Boolean
            Get
                Return CType(Me("AuctionPayPal"),Boolean)
            End Get
            Set
                Me("AuctionPayPal") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AuctionValuePack() As Boolean
            Get
                Return CType(Me("AuctionValuePack"),Boolean)
            End Get
            Set
                Me("AuctionValuePack") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AuctionGallery() As Boolean
            Get
                Return CType(Me("AuctionGallery"),Boolean)
            End Get
            Set
                Me("AuctionGallery") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AuctionListDesigner() As Boolean
            Get
                Return CType(Me("AuctionListDesigner"),Boolean)
            End Get
            Set
                Me("AuctionListDesigner") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AuctionSubtitle() As Boolean
            Get
                Return CType(Me("AuctionSubtitle"),Boolean)
            End Get
            Set
                Me("AuctionSubtitle") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AuctionBold() As Boolean
            Get
                Return CType(Me("AuctionBold"),Boolean)
            End Get
            Set
                Me("AuctionBold") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AuctionScheduled() As Boolean
            Get
                Return CType(Me("AuctionScheduled"),Boolean)
            End Get
            Set
                Me("AuctionScheduled") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Auction10Day() As Boolean
            Get
                Return CType(Me("Auction10Day"),Boolean)
            End Get
            Set
                Me("Auction10Day") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AuctionProPack() As Boolean
            Get
                Return CType(Me("AuctionProPack"),Boolean)
            End Get
            Set
                Me("AuctionProPack") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AuctionHighlight() As Boolean
            Get
                Return CType(Me("AuctionHighlight"),Boolean)
            End Get
            Set
                Me("AuctionHighlight") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AuctionFeaturedPlus() As Boolean
            Get
                Return CType(Me("AuctionFeaturedPlus"),Boolean)
            End Get
            Set
                Me("AuctionFeaturedPlus") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AuctionGalleryFeatured() As Boolean
            Get
                Return CType(Me("AuctionGalleryFeatured"),Boolean)
            End Get
            Set
                Me("AuctionGalleryFeatured") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AuctionHomeFeatured() As Boolean
            Get
                Return CType(Me("AuctionHomeFeatured"),Boolean)
            End Get
            Set
                Me("AuctionHomeFeatured") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AuctionBorder() As Boolean
            Get
                Return CType(Me("AuctionBorder"),Boolean)
            End Get
            Set
                Me("AuctionBorder") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AuctionGift() As Boolean
            Get
                Return CType(Me("AuctionGift"),Boolean)
            End Get
            Set
                Me("AuctionGift") = value
            End Set
        End Property
    End Class
End Namespace
