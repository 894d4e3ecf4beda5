Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class SkinData
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("SynoFen.SkinData", GetType(SkinData).Assembly)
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
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;skin name=&quot;NorletraSkin&quot; is_base_skin=&quot;false&quot; vcl_priority=&quot;1&quot; is_dark_skin=&quot;true&quot;&gt;
        '''  &lt;colors&gt;
        '''    &lt;color name=&quot;Orange&quot; value=&quot;255, 87, 0&quot; /&gt;
        '''  &lt;/colors&gt;
        '''  &lt;colorschemes&gt;
        '''    &lt;colorscheme name=&quot;Orange&quot; colorizationcolor=&quot;255, 87, 0&quot; colorizationcolor2=&quot;255, 87, 0&quot; colorizationamount=&quot;1&quot; image=&quot;myskin_devexpress_dark_style1_grip_png&quot; imagesize=&quot;9,9,9,9&quot; mru_menubarcolor=&quot;255, 87, 0&quot; /&gt;
        '''  &lt;/colorschemes&gt;
        '''&lt;/skin&gt;.
        '''</summary>
        Friend Shared ReadOnly Property NorletraSkin_skin_xml() As String
            Get
                Return ResourceManager.GetString("NorletraSkin.skin.xml", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_accordioncontrol_group_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.accordioncontrol.group.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_accordioncontrol_groupclosebutton_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.accordioncontrol.groupclosebutton_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_accordioncontrol_groupclosebutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.accordioncontrol.groupclosebutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_accordioncontrol_groupopenbutton_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.accordioncontrol.groupopenbutton_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_accordioncontrol_groupopenbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.accordioncontrol.groupopenbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_accordioncontrol_item_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.accordioncontrol.item.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_accordioncontrol_rootgroup_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.accordioncontrol.rootgroup.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_accordioncontrol_rootgroupclosebutton_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.accordioncontrol.rootgroupclosebutton_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_accordioncontrol_rootgroupclosebutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.accordioncontrol.rootgroupclosebutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_accordioncontrol_rootgroupopenbutton_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.accordioncontrol.rootgroupopenbutton_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_accordioncontrol_rootgroupopenbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.accordioncontrol.rootgroupopenbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_accordioncontrol_searchcontrol_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.accordioncontrol.searchcontrol.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_alertbaritem_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.alertbaritem.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_alertcaptiontop_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.alertcaptiontop_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_alertwindow_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.alertwindow.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_bar_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.bar.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_barcustomize_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.barcustomize_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_barcustomize_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.barcustomize.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_barcustomizevertical_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.barcustomizevertical_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_barcustomizevertical_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.barcustomizevertical.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_bardrag_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.bardrag_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_bardrag_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.bardrag.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_bardragvertical_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.bardragvertical_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_bardragvertical_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.bardragvertical.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_barseparator_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.barseparator.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_barvertical_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.barvertical.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_barverticalseparator_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.barverticalseparator.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_closebuttonglyph_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.closebuttonglyph_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_collapsebuttonglyph_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.collapsebuttonglyph_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_dockwindowbuttons_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.dockwindowbuttons.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_dockwindowbuttonshot_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.dockwindowbuttonshot.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_dockwindowbuttonspressed_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.dockwindowbuttonspressed.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_expandbuttonglyph_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.expandbuttonglyph_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_floatingbar_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.floatingbar.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_linkborderpainter_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.linkborderpainter.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_linkselected_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.linkselected.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_mainmenucustomize_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.mainmenucustomize_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_mainmenucustomize_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.mainmenucustomize.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_mainmenudrag_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.mainmenudrag_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_mainmenulinkselected_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.mainmenulinkselected.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_minimizebuttonglyph_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.minimizebuttonglyph_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_popupmenucheck_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.popupmenucheck_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_popupmenucheck_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.popupmenucheck.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_popupmenuexpandbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.popupmenuexpandbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_popupmenulinkselected_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.popupmenulinkselected.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_popupmenuseparator_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.popupmenuseparator.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_popupmenusidestrip_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.popupmenusidestrip.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_popupmenusidestripnonrecent_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.popupmenusidestripnonrecent.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_popupmenusplitbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.popupmenusplitbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_popupmenusplitbutton2_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.popupmenusplitbutton2.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_restorebuttonglyph_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.restorebuttonglyph_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_bars_statusbar_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.bars.statusbar.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_common_backbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.common.backbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_common_button_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.common.button.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_common_dropdownbutton1_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.common.dropdownbutton1.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_common_dropdownbutton2_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.common.dropdownbutton2_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_common_dropdownbutton2_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.common.dropdownbutton2.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_common_groupexpandbutton_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.common.groupexpandbutton_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_common_groupexpandbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.common.groupexpandbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_common_grouppanel_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.common.grouppanel.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_common_grouppanelbottom_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.common.grouppanelbottom.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_common_grouppanelcaptiontop_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.common.grouppanelcaptiontop.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_common_grouppanelleft_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.common.grouppanelleft.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_common_grouppanelright_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.common.grouppanelright.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_common_grouppaneltop_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.common.grouppaneltop.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_common_highlighteditem_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.common.highlighteditem.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_common_labelline_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.common.labelline.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_common_labellinevert_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.common.labellinevert.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_common_layoutitembackground_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.common.layoutitembackground.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_common_loadingbig_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.common.loadingbig.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_common_scrollbutton_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.common.scrollbutton_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_common_scrollbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.common.scrollbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_common_scrollthumbbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.common.scrollthumbbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_common_scrollthumbbuttonvert_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.common.scrollthumbbuttonvert.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_common_sizegrip_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.common.sizegrip.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_common_splitter_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.common.splitter_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_common_splitterhorz_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.common.splitterhorz_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_common_tooltipseparator_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.common.tooltipseparator.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_common_tooltipwindow_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.common.tooltipwindow.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_dashboard_card_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.dashboard.card.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_dashboard_dashboarddraghintglyph_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.dashboard.dashboarddraghintglyph_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_dashboard_dashboarditembackground_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.dashboard.dashboarditembackground.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_dashboard_dashboarditemcaptiontop_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.dashboard.dashboarditemcaptiontop.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_dashboard_dashboarditempanel_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.dashboard.dashboarditempanel.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_dashboard_dashboarditemtop_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.dashboard.dashboarditemtop.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_dashboard_draggroup_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.dashboard.draggroup.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_dashboard_draggroupoptionsbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.dashboard.draggroupoptionsbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_dashboard_dragitem_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.dashboard.dragitem.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_dashboard_dragitemoptionsbutton_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.dashboard.dragitemoptionsbutton_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_dashboard_dragitemoptionsbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.dashboard.dragitemoptionsbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_docking_dockwindowborder_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.docking.dockwindowborder.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_docking_dockwindowbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.docking.dockwindowbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_docking_dockwindowcaption_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.docking.dockwindowcaption.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_docking_documentgrouptabheader_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.docking.documentgrouptabheader.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_docking_documentgrouptabpane_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.docking.documentgrouptabpane.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_docking_documentselector_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.docking.documentselector.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_docking_documentselectorheader_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.docking.documentselectorheader_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_docking_floatingwindowborder_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.docking.floatingwindowborder.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_docking_floatingwindowcaption_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.docking.floatingwindowcaption.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_docking_tabheader_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.docking.tabheader.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_docking_tabheaderbackground_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.docking.tabheaderbackground.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_docking_tabheaderhidebar_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.docking.tabheaderhidebar.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_docking_tabheaderline_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.docking.tabheaderline.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_calendarnavigationbutton_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.calendarnavigationbutton_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_checkbox_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.checkbox.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_clearbutton_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.clearbutton_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_clearbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.clearbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_clockface_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.clockface.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_clockglass_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.clockglass.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_closebutton_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.closebutton_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_closebutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.closebutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_combobutton_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.combobutton_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_combobutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.combobutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_editorbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.editorbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_navigator_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.navigator.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_navigatorbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.navigatorbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_progressborder_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.progressborder.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_progressbordervert_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.progressbordervert.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_progresschunk_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.progresschunk.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_progresschunkvert_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.progresschunkvert.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_progressflowindicator_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.progressflowindicator.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_progressflowindicatorvert_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.progressflowindicatorvert.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_radiobutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.radiobutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_rangecontrolleftthumb_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.rangecontrolleftthumb_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_rangecontrolleftthumb_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.rangecontrolleftthumb.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_rangecontrolrightthumb_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.rangecontrolrightthumb_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_rangecontrolrightthumb_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.rangecontrolrightthumb.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_rangecontrolrulerheader_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.rangecontrolrulerheader.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_rangecontrolsizingglyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.rangecontrolsizingglyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_rangetrackbarleftthumb_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.rangetrackbarleftthumb.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_rangetrackbarrightthumb_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.rangetrackbarrightthumb.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_rangetrackbarthumbboth_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.rangetrackbarthumbboth.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_ratingindicator_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.ratingindicator.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_searchbutton_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.searchbutton_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_searchbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.searchbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_spindown_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.spindown_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_spindown_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.spindown.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_spinleft_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.spinleft_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_spinleft_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.spinleft.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_spinright_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.spinright_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_spinright_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.spinright.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_spinup_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.spinup_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_spinup_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.spinup.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_toggleswitch_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.toggleswitch.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_toggleswitchthumb_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.toggleswitchthumb.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_tokeneditclosebutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.tokeneditclosebutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_trackbarthumb_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.trackbarthumb.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_trackbarthumbboth_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.trackbarthumbboth.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_trackbartrack_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.trackbartrack.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_zoomtrackbarmiddleline_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.zoomtrackbarmiddleline.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_zoomtrackbarzoominbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.zoomtrackbarzoominbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_editors_zoomtrackbarzoomoutbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.editors.zoomtrackbarzoomoutbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_formbuttonclose_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.formbuttonclose_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_formbuttonclose_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.formbuttonclose.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_formbuttonfullscreen_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.formbuttonfullscreen_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_formbuttonfullscreen_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.formbuttonfullscreen.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_formbuttonhelp_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.formbuttonhelp_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_formbuttonhelp_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.formbuttonhelp.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_formbuttonmaximize_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.formbuttonmaximize_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_formbuttonmaximize_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.formbuttonmaximize.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_formbuttonmdiclose_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.formbuttonmdiclose_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_formbuttonmdiclose_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.formbuttonmdiclose.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_formbuttonmdiminimize_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.formbuttonmdiminimize_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_formbuttonmdiminimize_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.formbuttonmdiminimize.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_formbuttonmdirestore_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.formbuttonmdirestore_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_formbuttonmdirestore_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.formbuttonmdirestore.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_formbuttonminimize_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.formbuttonminimize_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_formbuttonminimize_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.formbuttonminimize.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_formbuttonrestore_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.formbuttonrestore_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_formbuttonrestore_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.formbuttonrestore.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_formcaption_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.formcaption.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_formcaptionminimized_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.formcaptionminimized.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_formdecoratorframebottom_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.formdecoratorframebottom.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_formdecoratorframeleft_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.formdecoratorframeleft.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_formdecoratorframeright_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.formdecoratorframeright.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_formdecoratorframetop_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.formdecoratorframetop.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_formframebottom_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.formframebottom.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_formframeleft_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.formframeleft.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_formframeright_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.formframeright.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_formmdibar_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.formmdibar.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_smallformbuttonclose_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.smallformbuttonclose_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_smallformbuttonclose_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.smallformbuttonclose.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_smallformbuttonhelp_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.smallformbuttonhelp_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_smallformbuttonhelp_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.smallformbuttonhelp.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_smallformbuttonmaximize_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.smallformbuttonmaximize_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_smallformbuttonmaximize_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.smallformbuttonmaximize.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_smallformbuttonminimize_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.smallformbuttonminimize_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_smallformbuttonminimize_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.smallformbuttonminimize.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_smallformbuttonrestore_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.smallformbuttonrestore_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_smallformbuttonrestore_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.smallformbuttonrestore.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_form_smallformcaption_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.form.smallformcaption.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_grid_card_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.grid.card.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_grid_cardcaption_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.grid.cardcaption.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_grid_cardcaptionselected_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.grid.cardcaptionselected.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_grid_cardclosebutton_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.grid.cardclosebutton_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_grid_cardclosebutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.grid.cardclosebutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_grid_cardopenbutton_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.grid.cardopenbutton_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_grid_cardopenbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.grid.cardopenbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_grid_cardselected_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.grid.cardselected.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_grid_fieldheaderbutton_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.grid.fieldheaderbutton_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_grid_filterbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.grid.filterbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_grid_filterbuttonactive_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.grid.filterbuttonactive.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_grid_footercell_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.grid.footercell.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_grid_footerpanel_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.grid.footerpanel.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_grid_gridgrouppanel_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.grid.gridgrouppanel.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_grid_header_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.grid.header.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_grid_headerleft_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.grid.headerleft.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_grid_headerright_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.grid.headerright.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_grid_headerspecial_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.grid.headerspecial.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_grid_indicator_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.grid.indicator.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_grid_indicatorimages_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.grid.indicatorimages.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_grid_plusminus_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.grid.plusminus.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_grid_plusminusex_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.grid.plusminusex.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_grid_smartfilterbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.grid.smartfilterbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_grid_sortshape_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.grid.sortshape.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_grid_winexplorerviewgroupclosebutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.grid.winexplorerviewgroupclosebutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_grid_winexplorerviewgroupheader_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.grid.winexplorerviewgroupheader.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_grid_winexplorerviewgroupopenbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.grid.winexplorerviewgroupopenbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_grid_winexplorerviewitem_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.grid.winexplorerviewitem.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_map_callout_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.map.callout.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_map_customelement_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.map.customelement.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_map_pushpin_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.map.pushpin.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_metroui_pagegroupitemheaderbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.metroui.pagegroupitemheaderbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navbar_background_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navbar.background.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navbar_groupclient_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navbar.groupclient.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navbar_groupclosebutton_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navbar.groupclosebutton_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navbar_groupclosebutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navbar.groupclosebutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navbar_groupheader_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navbar.groupheader.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navbar_groupopenbutton_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navbar.groupopenbutton_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navbar_groupopenbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navbar.groupopenbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navbar_scrolldownbutton_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navbar.scrolldownbutton_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navbar_scrolldownbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navbar.scrolldownbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navbar_scrollupbutton_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navbar.scrollupbutton_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navbar_scrollupbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navbar.scrollupbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navigationpane_pagebackground_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navigationpane.pagebackground.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navigationpane_pagebutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navigationpane.pagebutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navigationpane_pagecaption_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navigationpane.pagecaption.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navigationpane_panebuttoncollapsedstate_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navigationpane.panebuttoncollapsedstate.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navigationpane_panebuttonregularstate_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navigationpane.panebuttonregularstate.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navigationpane_panebuttonsbackground_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navigationpane.panebuttonsbackground.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navpane_caption_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navpane.caption.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navpane_collapsebutton_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navpane.collapsebutton_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navpane_collapsebutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navpane.collapsebutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navpane_collapsedgroupclient_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navpane.collapsedgroupclient.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navpane_collapsedgroupclientwithborder_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navpane.collapsedgroupclientwithborder.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navpane_expandbutton_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navpane.expandbutton_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navpane_expandbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navpane.expandbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navpane_groupbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navpane.groupbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navpane_groupbuttonselected_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navpane.groupbuttonselected.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navpane_item_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navpane.item.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navpane_itemselected_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navpane.itemselected.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navpane_navpaneformborder_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navpane.navpaneformborder.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navpane_navpaneformleftsizegrip_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navpane.navpaneformleftsizegrip.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navpane_navpaneformsizegrip_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navpane.navpaneformsizegrip.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navpane_officenavigationbar_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navpane.officenavigationbar.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navpane_officenavigationbaritem_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navpane.officenavigationbaritem.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navpane_officenavigationbarskinningitem_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navpane.officenavigationbarskinningitem.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navpane_overflowpanel_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navpane.overflowpanel.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navpane_overflowpanelexpanditem_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navpane.overflowpanelexpanditem_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navpane_overflowpanelexpanditem_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navpane.overflowpanelexpanditem.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navpane_overflowpanelitem_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navpane.overflowpanelitem.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navpane_scrolldownbutton_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navpane.scrolldownbutton_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navpane_scrollupbutton_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navpane.scrollupbutton_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_navpane_splitter_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.navpane.splitter.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_pdfviewer_searchpanel_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.pdfviewer.searchpanel.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_printing_pageborder_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.printing.pageborder.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_reports_contrastcheckbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.reports.contrastcheckbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_reports_cornerpanel_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.reports.cornerpanel_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_reports_cornerpanel_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.reports.cornerpanel.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_reports_pageborder_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.reports.pageborder.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_reports_popupformbackground_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.reports.popupformbackground.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_reports_popupformcaption_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.reports.popupformcaption.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_reports_rulerrightmargin_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.reports.rulerrightmargin.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_reports_rulersection_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.reports.rulersection.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_reports_rulerselection_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.reports.rulerselection.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_reports_rulershadow_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.reports.rulershadow.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_reports_slider_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.reports.slider_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_reports_sliderselected_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.reports.sliderselected_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_applicationbutton2010_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.applicationbutton2010.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_applicationtabheaderpage_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.applicationtabheaderpage.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_appmenubackground_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.appmenubackground.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_appmenubackgroundbottom_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.appmenubackgroundbottom.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_appmenubackgroundtop_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.appmenubackgroundtop.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_appmenupane_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.appmenupane.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_backstageviewcontrolbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.backstageviewcontrolbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_backstageviewcontrolleftpane_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.backstageviewcontrolleftpane.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_backstageviewcontroltab_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.backstageviewcontroltab.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_backstageviewseparator_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.backstageviewseparator.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_button_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.button.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_buttonarrow_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.buttonarrow.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_buttongroupbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.buttongroupbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_buttongroupsplitbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.buttongroupsplitbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_buttongroupsplitbutton2_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.buttongroupsplitbutton2.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_contexttabcategory_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.contexttabcategory.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_contexttabcategory2_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.contexttabcategory2.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_contexttabcategoryseparator_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.contexttabcategoryseparator.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_contexttabheaderpage_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.contexttabheaderpage.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_contexttabheaderpagemask_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.contexttabheaderpagemask.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_contexttabpanel_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.contexttabpanel.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_contexttabpanel2014_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.contexttabpanel2014.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_contexttabpanelborder_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.contexttabpanelborder.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_formapplicationbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.formapplicationbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_formcaption_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.formcaption.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_formcaptionminimized_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.formcaptionminimized.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_formcaptionnoribbon_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.formcaptionnoribbon.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_formframebottom_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.formframebottom.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_formframebottomwithoutstatusbar_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.formframebottomwithoutstatusbar.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_formframeleft_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.formframeleft.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_formframeleftnoribbon_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.formframeleftnoribbon.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_formframelefttop_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.formframelefttop.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_formframeright_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.formframeright.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_formframerightnoribbon_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.formframerightnoribbon.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_formframerighttop_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.formframerighttop.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_gallerybutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.gallerybutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_gallerybuttondown_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.gallerybuttondown_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_gallerybuttondown_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.gallerybuttondown.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_gallerybuttondropdown_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.gallerybuttondropdown_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_gallerybuttondropdown_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.gallerybuttondropdown.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_gallerybuttondropdowntouch_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.gallerybuttondropdowntouch_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_gallerybuttondropdowntouch_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.gallerybuttondropdowntouch.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_gallerybuttonup_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.gallerybuttonup_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_gallerybuttonup_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.gallerybuttonup.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_gallerypane_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.gallerypane.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_keytipwindow_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.keytipwindow.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_largebutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.largebutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_largesplitbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.largesplitbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_largesplitbutton2_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.largesplitbutton2.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_leftscrollbutton_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.leftscrollbutton_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_maccontexttabheaderpage_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.maccontexttabheaderpage.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_maccontexttabheaderpagemask_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.maccontexttabheaderpagemask.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_macstylegallerybuttondropdown_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.macstylegallerybuttondropdown.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_mactabheaderbackground_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.mactabheaderbackground.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_mactabheaderpage_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.mactabheaderpage.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_navigationheaderarrowback_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.navigationheaderarrowback.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_pageseparator_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.pageseparator.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_popupgallerybutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.popupgallerybutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_popupgalleryfilterpanel_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.popupgalleryfilterpanel.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_popupgallerygroupcaption_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.popupgallerygroupcaption.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_popupgallerymenuseparator_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.popupgallerymenuseparator.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_popupgallerysizergrips_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.popupgallerysizergrips.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_popupgallerysizerpanel_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.popupgallerysizerpanel.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_quicktoolbarabovebackground2_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.quicktoolbarabovebackground2.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_quicktoolbarbelowbackground_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.quicktoolbarbelowbackground.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_quicktoolbarbuttonglyph_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.quicktoolbarbuttonglyph_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_quicktoolbardropdown_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.quicktoolbardropdown.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_quicktoolbarglyph_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.quicktoolbarglyph_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_rightscrollbutton_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.rightscrollbutton_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_separator_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.separator.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_splitbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.splitbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_splitbutton2_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.splitbutton2.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_statusbarbackground_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.statusbarbackground.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_statusbarbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.statusbarbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_statusbarformbackground_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.statusbarformbackground.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_statusbarseparator_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.statusbarseparator.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_tabheaderbackground_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.tabheaderbackground.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_tabheaderbackground2010_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.tabheaderbackground2010.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_tabheaderpage_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.tabheaderpage.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_tabpanel_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.tabpanel.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_tabpanel2014_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.tabpanel2014.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_tabpanelgroupbody_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.tabpanelgroupbody.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_tabpanelgroupbutton_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.tabpanelgroupbutton_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_tabpanelgroupbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.tabpanelgroupbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_tabpanelgroupcaption_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.tabpanelgroupcaption.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_tabpanelgroupminimized_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.tabpanelgroupminimized.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_ribbon_tabpanelgroupminimizedglyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.ribbon.tabpanelgroupminimizedglyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_richedit_commentborder_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.richedit.commentborder.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_richedit_commentmorebutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.richedit.commentmorebutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_richedit_commentsarea_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.richedit.commentsarea.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_richedit_cornerpanel_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.richedit.cornerpanel.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_richedit_rulercolumnresizer_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.richedit.rulercolumnresizer.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_richedit_rulerindent_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.richedit.rulerindent.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_richedit_rulerindentbottom_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.richedit.rulerindentbottom.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_richedit_rulertab_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.richedit.rulertab.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_richedit_verticalrulerbackground_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.richedit.verticalrulerbackground.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_alldayarea_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.alldayarea.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_alldayareaselected_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.alldayareaselected.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_appointment_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.appointment.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_appointmentbottomshadow_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.appointmentbottomshadow.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_appointmentcontent_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.appointmentcontent.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_appointmentleftborder_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.appointmentleftborder.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_appointmentnoleftborder_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.appointmentnoleftborder.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_appointmentnorightborder_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.appointmentnorightborder.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_appointmentrightborder_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.appointmentrightborder.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_appointmentrightshadow_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.appointmentrightshadow.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_appointmentsamedaycontent_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.appointmentsamedaycontent.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_appointmentsamedayleftborder_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.appointmentsamedayleftborder.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_appointmentsamedayrightborder_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.appointmentsamedayrightborder.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_appointmentstatusleftmask_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.appointmentstatusleftmask.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_appointmentstatustopmask_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.appointmentstatustopmask.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_currenttimeindicator_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.currenttimeindicator.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_dependency_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.dependency.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_dependencycorner_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.dependencycorner.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_header_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.header.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_headeralternate_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.headeralternate.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_headeralternateselected_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.headeralternateselected.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_headerresource_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.headerresource.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_headerresourcevertical_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.headerresourcevertical.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_headerselected_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.headerselected.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_headervertical_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.headervertical.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_morebutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.morebutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_navbuttonnext_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.navbuttonnext.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_navbuttonnextarrow_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.navbuttonnextarrow.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_navbuttonprev_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.navbuttonprev.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_navbuttonprevarrow_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.navbuttonprevarrow.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_ruler_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.ruler.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_rulerheader_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.rulerheader.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_rulerhourline_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.rulerhourline.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_scheduler_rulerminline_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.scheduler.rulerminline.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_sparkline_rootgroupclosebutton_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.sparkline.rootgroupclosebutton_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_sparkline_rootgroupclosebutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.sparkline.rootgroupclosebutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_spreadsheet_addnewworksheetbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.spreadsheet.addnewworksheetbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_spreadsheet_coloredtabheader_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.spreadsheet.coloredtabheader.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_spreadsheet_tabheader_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.spreadsheet.tabheader.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_tab_tabheader_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.tab.tabheader.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_tab_tabheaderbutton_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.tab.tabheaderbutton_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_tab_tabheaderbutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.tab.tabheaderbutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_tab_tabpagebutton_glyph_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.tab.tabpagebutton_glyph.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_tab_tabpane_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.tab.tabpane.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property myskin_devexpress_dark_style1_vgrid_categorybutton_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myskin_devexpress dark style1.vgrid.categorybutton.png", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
