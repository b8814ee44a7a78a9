Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ValleTro.Resources", GetType(Resources).Assembly)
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
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property btt_cancel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("btt_cancel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property btt_set() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("btt_set", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mnu_file_exit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mnu_file_exit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mnu_file_project_close() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mnu_file_project_close", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mnu_file_project_export_pdf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mnu_file_project_export_pdf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mnu_file_project_new() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mnu_file_project_new", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mnu_file_project_open() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mnu_file_project_open", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mnu_file_project_save() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mnu_file_project_save", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mnu_file_project_saveas() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mnu_file_project_saveas", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mnu_info_about() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mnu_info_about", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mnu_project_center() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mnu_project_center", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mnu_project_sheet_titleblockedit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mnu_project_sheet_titleblockedit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mnu_project_sheetadd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mnu_project_sheetadd", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mnu_project_sheetremove() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mnu_project_sheetremove", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mnu_project_sheetrename() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mnu_project_sheetrename", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property status_sheet() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("status_sheet", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property status_sz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("status_sz", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property status_xy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("status_xy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_folder() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_folder", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_image() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_accwirenut() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_accwirenut", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_actuators_mat_tlink() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_actuators_mat_tlink", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_actuators_mat6t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_actuators_mat6t", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_contactorind_3p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_contactorind_3p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_contactorind_aux() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_contactorind_aux", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_contactorind_auxmiddle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_contactorind_auxmiddle", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_contactorind_interlock() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_contactorind_interlock", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_contactorind_th() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_contactorind_th", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_contactormod_2p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_contactormod_2p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_contactormod_4p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_contactormod_4p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_contactormod_aux() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_contactormod_aux", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_din1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_din1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_din1c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_din1c", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_din1pass() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_din1pass", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_din2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_din2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_din2c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_din2c", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_din3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_din3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_din3c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_din3c", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_din4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_din4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_dinrail() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_dinrail", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_energymetllln() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_energymetllln", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_energymetln() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_energymetln", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_fieldd_limitswspdt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_fieldd_limitswspdt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_frontview() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_frontview", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_frontview_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_frontview_01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_frontview_pushb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_frontview_pushb", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_frontview_pushbinterlocked() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_frontview_pushbinterlocked", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_fuse_din1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_fuse_din1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_fuse_din1c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_fuse_din1c", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_fuse_din2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_fuse_din2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_fuse_din3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_fuse_din3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_fuse_din3c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_fuse_din3c", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_fuse_din4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_fuse_din4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_groundcross() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_groundcross", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_groundrccolumn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_groundrccolumn", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_groundterminal10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_groundterminal10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_groundterminal5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_groundterminal5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_lamp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_lamp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_lightbulb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_lightbulb", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_line_incoming1t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_line_incoming1t", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_line_incoming2t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_line_incoming2t", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_line_incoming3t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_line_incoming3t", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_line_incoming4t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_line_incoming4t", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_line_incoming5t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_line_incoming5t", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_line_outgoing1t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_line_outgoing1t", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_line_outgoing2t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_line_outgoing2t", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_line_outgoing3t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_line_outgoing3t", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_line_outgoing4t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_line_outgoing4t", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_line_outgoing5t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_line_outgoing5t", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_paneld_emergency() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_paneld_emergency", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_paneld_pushbutton() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_paneld_pushbutton", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_paneld_rotary() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_paneld_rotary", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_powerline() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_powerline", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_rccb_din1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_rccb_din1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_rccb_din2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_rccb_din2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_rccb_din4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_rccb_din4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_relayplug1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_relayplug1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_relayplug2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_relayplug2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_timer1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_timer1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_trafomono_din() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_trafomono_din", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_walld_1016a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_walld_1016a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_walld_blankm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_walld_blankm", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_walld_box503() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_walld_box503", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_walld_cover3m() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_walld_cover3m", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_walld_dpdt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_walld_dpdt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_walld_dpst_v2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_walld_dpst_v2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_walld_frame3m() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_walld_frame3m", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_walld_front1016a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_walld_front1016a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_walld_frontshuko() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_walld_frontshuko", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_walld_jbox01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_walld_jbox01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_walld_relayt1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_walld_relayt1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_walld_relayt2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_walld_relayt2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_walld_shuko() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_walld_shuko", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_mounting_walld_spst() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_mounting_walld_spst", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_plan_cableid_all() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_plan_cableid_all", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_plan_cableid_line() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_plan_cableid_line", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_plan_cableid_neutral() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_plan_cableid_neutral", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_plan_cableid_node() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_plan_cableid_node", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_plan_cableid_protection() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_plan_cableid_protection", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_plan_junction_box() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_plan_junction_box", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_plan_light() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_plan_light", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_plan_light_wall() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_plan_light_wall", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_plan_power_ground() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_plan_power_ground", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_plan_power_panel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_plan_power_panel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_plan_power_wh() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_plan_power_wh", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_plan_push_button() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_plan_push_button", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_plan_push_button_illuminated() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_plan_push_button_illuminated", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_plan_push_button_interlocked() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_plan_push_button_interlocked", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_plan_relay_switch_sp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_plan_relay_switch_sp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_plan_relay_switch_spdt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_plan_relay_switch_spdt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_plan_relay_timer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_plan_relay_timer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_plan_socket_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_plan_socket_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_plan_socket_10_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_plan_socket_10_16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_plan_socket_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_plan_socket_16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_plan_socket_generic() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_plan_socket_generic", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_plan_socket_phone() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_plan_socket_phone", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_plan_socket_schuko() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_plan_socket_schuko", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_plan_socket_tv() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_plan_socket_tv", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_plan_switch_dp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_plan_switch_dp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_plan_switch_dpdt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_plan_switch_dpdt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_plan_switch_generic() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_plan_switch_generic", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_plan_switch_sp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_plan_switch_sp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_plan_switch_spdt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_plan_switch_spdt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_shape_circle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_shape_circle", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_shape_ellipse() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_shape_ellipse", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_shape_line() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_shape_line", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_shape_line_loop() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_shape_line_loop", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_shape_line_strip() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_shape_line_strip", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_shape_rectangle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_shape_rectangle", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_shape_rectangle_rounded() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_shape_rectangle_rounded", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_shape_square() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_shape_square", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_shape_square_rounded() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_shape_square_rounded", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_text() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_text", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_actuators_mat3t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_actuators_mat3t", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_actuators_mat6t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_actuators_mat6t", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_automatic_mt1p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_automatic_mt1p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_automatic_mt1pn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_automatic_mt1pn", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_automatic_mt2p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_automatic_mt2p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_automatic_mt3p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_automatic_mt3p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_automatic_mt3pn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_automatic_mt3pn", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_automatic_mt4p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_automatic_mt4p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_automatic_rescurrent2p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_automatic_rescurrent2p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_automatic_rescurrent4p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_automatic_rescurrent4p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_aux_nc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_aux_nc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_aux_no() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_aux_no", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_aux_offdelay_nc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_aux_offdelay_nc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_aux_offdelay_no() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_aux_offdelay_no", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_aux_offdelay_spdt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_aux_offdelay_spdt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_aux_ondelay_nc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_aux_ondelay_nc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_aux_ondelay_no() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_aux_ondelay_no", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_aux_ondelay_spdt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_aux_ondelay_spdt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_aux_onoffdelay_nc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_aux_onoffdelay_nc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_aux_onoffdelay_no() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_aux_onoffdelay_no", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_aux_onoffdelay_spdt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_aux_onoffdelay_spdt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_aux_spdt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_aux_spdt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_aux_thermalrelay_nc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_aux_thermalrelay_nc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_aux_thermalrelay_no() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_aux_thermalrelay_no", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_coils_intermittent() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_coils_intermittent", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_coils_latched_magnetic1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_coils_latched_magnetic1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_coils_latched_magnetic2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_coils_latched_magnetic2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_coils_latched_mechanical() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_coils_latched_mechanical", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_coils_mecinterlock() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_coils_mecinterlock", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_coils_offdelay() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_coils_offdelay", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_coils_ondelay() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_coils_ondelay", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_coils_onoffdelay() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_coils_onoffdelay", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_coils_standard() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_coils_standard", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_connection_eleoutlet() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_connection_eleoutlet", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_econversion_tmono() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_econversion_tmono", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_lamp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_lamp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_limit_nc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_limit_nc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_limit_no() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_limit_no", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_limit_spdt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_limit_spdt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_line_incoming1t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_line_incoming1t", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_line_incoming2t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_line_incoming2t", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_line_incoming3t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_line_incoming3t", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_line_incoming4t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_line_incoming4t", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_line_incoming5t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_line_incoming5t", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_line_outgoing1t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_line_outgoing1t", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_line_outgoing2t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_line_outgoing2t", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_line_outgoing3t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_line_outgoing3t", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_line_outgoing4t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_line_outgoing4t", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_line_outgoing5t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_line_outgoing5t", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_manual_switchdisc1p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_manual_switchdisc1p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_manual_switchdisc1pn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_manual_switchdisc1pn", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_manual_switchdisc2p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_manual_switchdisc2p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_manual_switchdisc3p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_manual_switchdisc3p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_manual_switchdisc3pn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_manual_switchdisc3pn", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_manual_switchdisc4p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_manual_switchdisc4p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_manual_switchdiscfused1p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_manual_switchdiscfused1p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_manual_switchdiscfused1pn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_manual_switchdiscfused1pn", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_manual_switchdiscfused2p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_manual_switchdiscfused2p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_manual_switchdiscfused3p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_manual_switchdiscfused3p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_manual_switchdiscfused3pn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_manual_switchdiscfused3pn", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_manual_switchdiscfused4p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_manual_switchdiscfused4p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_manual_switchdiscloadb1p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_manual_switchdiscloadb1p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_manual_switchdiscloadb1pn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_manual_switchdiscloadb1pn", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_manual_switchdiscloadb2p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_manual_switchdiscloadb2p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_manual_switchdiscloadb3p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_manual_switchdiscloadb3p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_manual_switchdiscloadb3pn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_manual_switchdiscloadb3pn", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_manual_switchdiscloadb4p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_manual_switchdiscloadb4p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_manual_switchdiscloadbfused1p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_manual_switchdiscloadbfused1p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_manual_switchdiscloadbfused1pn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_manual_switchdiscloadbfused1pn", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_manual_switchdiscloadbfused2p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_manual_switchdiscloadbfused2p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_manual_switchdiscloadbfused3p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_manual_switchdiscloadbfused3p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_manual_switchdiscloadbfused3pn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_manual_switchdiscloadbfused3pn", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_manual_switchdiscloadbfused4p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_manual_switchdiscloadbfused4p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_power_1pin() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_power_1pin", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_power_2pin() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_power_2pin", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_power_3pin() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_power_3pin", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_powercontactor_2p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_powercontactor_2p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_powercontactor_3p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_powercontactor_3p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_powercontactor_4p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_powercontactor_4p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_powerline() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_powerline", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_protection_fuse1p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_protection_fuse1p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_protection_fuse1pn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_protection_fuse1pn", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_protection_fuse2p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_protection_fuse2p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_protection_fuse3p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_protection_fuse3p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_protection_fuse3pn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_protection_fuse3pn", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_protection_fuse4p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_protection_fuse4p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_protection_thermalrelay3p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_protection_thermalrelay3p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_push_button_mushroom_head_nc_twist_latch() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_push_button_mushroom_head_nc_twist_latch", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_push_button_nc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_push_button_nc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_push_button_no() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_push_button_no", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_rotary_switch_0_I() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_rotary_switch_0_I", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_rotary_switch_0_I_II() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_rotary_switch_0_I_II", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_rotary_switch_0_I_II_III() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_rotary_switch_0_I_II_III", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_rotary_switch_I_0_II() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_rotary_switch_I_0_II", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_rotary_switch_I_0_II_maintained() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_rotary_switch_I_0_II_maintained", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_rotary_switch_I_II() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_rotary_switch_I_II", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_switch_dpdt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_switch_dpdt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_switch_dpst() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_switch_dpst", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_switch_spdt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_switch_spdt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_obj_wiring_switch_spst() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_obj_wiring_switch_spst", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_project_runlog() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_project_runlog", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_project_runstart() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_project_runstart", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_project_runstop() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_project_runstop", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_project_shownodes() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_project_shownodes", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_project_zoomin() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_project_zoomin", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_project_zoomout() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_project_zoomout", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_stylecolor_transparent() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_stylecolor_transparent", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_styleflip_h() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_styleflip_h", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_styleflip_v() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_styleflip_v", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_styleorder_back() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_styleorder_back", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_styleorder_backall() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_styleorder_backall", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_styleorder_front() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_styleorder_front", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_styleorder_frontall() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_styleorder_frontall", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_stylerotate_ccw() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_stylerotate_ccw", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_stylerotate_cw() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_stylerotate_cw", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_styletext_aligncenter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_styletext_aligncenter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_styletext_alignleft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_styletext_alignleft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_styletext_alignright() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_styletext_alignright", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_styletext_fontbold() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_styletext_fontbold", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_styletext_fontitalic() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_styletext_fontitalic", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tool_styletext_fontunderline() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tool_styletext_fontunderline", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
