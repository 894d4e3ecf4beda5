Namespace My.Resources
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
	 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
	 Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
	Public Module Resources
		
		Private resourceMan As Global.System.Resources.ResourceManager
		
		Private resourceCulture As Global.System.Globalization.CultureInfo
		
		'<summary>
		'  Returns the cached ResourceManager instance used by this class.
		'</summary>
		<Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
			Get
				If Object.ReferenceEquals(resourceMan, Nothing) Then
					Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("SynoFen.Resources", GetType(Resources).Assembly)
					resourceMan = temp
				End If
				Return resourceMan
			End Get
		End Property
		
		'<summary>
		'  Overrides the current thread's CurrentUICulture property for all
		'  resource lookups using this strongly typed resource class.
		'</summary>
		<Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Property Culture() As Global.System.Globalization.CultureInfo
			Get
				Return resourceCulture
			End Get
			Set(ByVal value As Global.System.Globalization.CultureInfo)
				resourceCulture = value
			End Set
		End Property
		
		'<summary>
		'  Looks up a localized resource of type System.Drawing.Bitmap.
		'</summary>
		Public ReadOnly Property large_tile_blue() As System.Drawing.Bitmap
			Get
				Dim obj As Object = ResourceManager.GetObject("large-tile-blue", resourceCulture)
				Return CType(obj,System.Drawing.Bitmap)
			End Get
		End Property
		
		'<summary>
		'  Looks up a localized resource of type System.Drawing.Bitmap.
		'</summary>
		Public ReadOnly Property large_tile_green() As System.Drawing.Bitmap
			Get
				Dim obj As Object = ResourceManager.GetObject("large_tile_green", resourceCulture)
				Return CType(obj,System.Drawing.Bitmap)
			End Get
		End Property
		
		'<summary>
		'  Looks up a localized resource of type System.Drawing.Bitmap.
		'</summary>
		Public ReadOnly Property large_tile_grey() As System.Drawing.Bitmap
			Get
				Dim obj As Object = ResourceManager.GetObject("large_tile_grey", resourceCulture)
				Return CType(obj,System.Drawing.Bitmap)
			End Get
		End Property
		
		'<summary>
		'  Looks up a localized resource of type System.Drawing.Bitmap.
		'</summary>
		Public ReadOnly Property large_tile_orange() As System.Drawing.Bitmap
			Get
				Dim obj As Object = ResourceManager.GetObject("large_tile_orange", resourceCulture)
				Return CType(obj,System.Drawing.Bitmap)
			End Get
		End Property
		
		'<summary>
		'  Looks up a localized resource of type System.Drawing.Bitmap.
		'</summary>
		Public ReadOnly Property large_tile_purple() As System.Drawing.Bitmap
			Get
				Dim obj As Object = ResourceManager.GetObject("large_tile_purple", resourceCulture)
				Return CType(obj,System.Drawing.Bitmap)
			End Get
		End Property
		
		'<summary>
		'  Looks up a localized resource of type System.Drawing.Bitmap.
		'</summary>
		Public ReadOnly Property large_tile_red() As System.Drawing.Bitmap
			Get
				Dim obj As Object = ResourceManager.GetObject("large_tile_red", resourceCulture)
				Return CType(obj,System.Drawing.Bitmap)
			End Get
		End Property
		
		'<summary>
		'  Looks up a localized resource of type System.Drawing.Bitmap.
		'</summary>
		Public ReadOnly Property large_tile_yellow() As System.Drawing.Bitmap
			Get
				Dim obj As Object = ResourceManager.GetObject("large_tile_yellow", resourceCulture)
				Return CType(obj,System.Drawing.Bitmap)
			End Get
		End Property
		
		'<summary>
		'  Looks up a localized resource of type System.Drawing.Bitmap.
		'</summary>
		Public ReadOnly Property ResizeGlyph() As System.Drawing.Bitmap
			Get
				Dim obj As Object = ResourceManager.GetObject("ResizeGlyph", resourceCulture)
				Return CType(obj,System.Drawing.Bitmap)
			End Get
		End Property
		
		'<summary>
		'  Looks up a localized resource of type System.Drawing.Bitmap.
		'</summary>
		Public ReadOnly Property Settings() As System.Drawing.Bitmap
			Get
				Dim obj As Object = ResourceManager.GetObject("Settings", resourceCulture)
				Return CType(obj,System.Drawing.Bitmap)
			End Get
		End Property
		
		Public ReadOnly Property SkinFile() As String
			Get
				Return ResourceManager.GetString("SkinFile", resourceCulture)
			End Get
		End Property
		
		'<summary>
		'  Looks up a localized resource of type System.Drawing.Bitmap.
		'</summary>
		Public ReadOnly Property small_tile_blue() As System.Drawing.Bitmap
			Get
				Dim obj As Object = ResourceManager.GetObject("small_tile_blue", resourceCulture)
				Return CType(obj,System.Drawing.Bitmap)
			End Get
		End Property
		
		'<summary>
		'  Looks up a localized resource of type System.Drawing.Bitmap.
		'</summary>
		Public ReadOnly Property small_tile_green() As System.Drawing.Bitmap
			Get
				Dim obj As Object = ResourceManager.GetObject("small-tile-green", resourceCulture)
				Return CType(obj,System.Drawing.Bitmap)
			End Get
		End Property
		
		'<summary>
		'  Looks up a localized resource of type System.Drawing.Bitmap.
		'</summary>
		Public ReadOnly Property small_tile_grey() As System.Drawing.Bitmap
			Get
				Dim obj As Object = ResourceManager.GetObject("small_tile_grey", resourceCulture)
				Return CType(obj,System.Drawing.Bitmap)
			End Get
		End Property
		
		'<summary>
		'  Looks up a localized resource of type System.Drawing.Bitmap.
		'</summary>
		Public ReadOnly Property small_tile_orange() As System.Drawing.Bitmap
			Get
				Dim obj As Object = ResourceManager.GetObject("small_tile_orange", resourceCulture)
				Return CType(obj,System.Drawing.Bitmap)
			End Get
		End Property
		
		'<summary>
		'  Looks up a localized resource of type System.Drawing.Bitmap.
		'</summary>
		Public ReadOnly Property small_tile_purple() As System.Drawing.Bitmap
			Get
				Dim obj As Object = ResourceManager.GetObject("small_tile_purple", resourceCulture)
				Return CType(obj,System.Drawing.Bitmap)
			End Get
		End Property
		
		'<summary>
		'  Looks up a localized resource of type System.Drawing.Bitmap.
		'</summary>
		Public ReadOnly Property small_tile_red() As System.Drawing.Bitmap
			Get
				Dim obj As Object = ResourceManager.GetObject("small-tile-red", resourceCulture)
				Return CType(obj,System.Drawing.Bitmap)
			End Get
		End Property
		
		'<summary>
		'  Looks up a localized resource of type System.Drawing.Bitmap.
		'</summary>
		Public ReadOnly Property small_tile_yellow() As System.Drawing.Bitmap
			Get
				Dim obj As Object = ResourceManager.GetObject("small-tile-yellow", resourceCulture)
				Return CType(obj,System.Drawing.Bitmap)
			End Get
		End Property
		
		'<summary>
		'  Looks up a localized resource of type System.Drawing.Bitmap.
		'</summary>
		Public ReadOnly Property wide_tile_blue() As System.Drawing.Bitmap
			Get
				Dim obj As Object = ResourceManager.GetObject("wide-tile-blue", resourceCulture)
				Return CType(obj,System.Drawing.Bitmap)
			End Get
		End Property
		
		'<summary>
		'  Looks up a localized resource of type System.Drawing.Bitmap.
		'</summary>
		Public ReadOnly Property wide_tile_green() As System.Drawing.Bitmap
			Get
				Dim obj As Object = ResourceManager.GetObject("wide_tile_green", resourceCulture)
				Return CType(obj,System.Drawing.Bitmap)
			End Get
		End Property
		
		'<summary>
		'  Looks up a localized resource of type System.Drawing.Bitmap.
		'</summary>
		Public ReadOnly Property wide_tile_grey() As System.Drawing.Bitmap
			Get
				Dim obj As Object = ResourceManager.GetObject("wide_tile_grey", resourceCulture)
				Return CType(obj,System.Drawing.Bitmap)
			End Get
		End Property
		
		'<summary>
		'  Looks up a localized resource of type System.Drawing.Bitmap.
		'</summary>
		Public ReadOnly Property wide_tile_orange() As System.Drawing.Bitmap
			Get
				Dim obj As Object = ResourceManager.GetObject("wide_tile_orange", resourceCulture)
				Return CType(obj,System.Drawing.Bitmap)
			End Get
		End Property
		
		'<summary>
		'  Looks up a localized resource of type System.Drawing.Bitmap.
		'</summary>
		Public ReadOnly Property wide_tile_purple() As System.Drawing.Bitmap
			Get
				Dim obj As Object = ResourceManager.GetObject("wide_tile_purple", resourceCulture)
				Return CType(obj,System.Drawing.Bitmap)
			End Get
		End Property
		
		'<summary>
		'  Looks up a localized resource of type System.Drawing.Bitmap.
		'</summary>
		Public ReadOnly Property wide_tile_red() As System.Drawing.Bitmap
			Get
				Dim obj As Object = ResourceManager.GetObject("wide_tile_red", resourceCulture)
				Return CType(obj,System.Drawing.Bitmap)
			End Get
		End Property
		
		'<summary>
		'  Looks up a localized resource of type System.Drawing.Bitmap.
		'</summary>
		Public ReadOnly Property wide_tile_yellow() As System.Drawing.Bitmap
			Get
				Dim obj As Object = ResourceManager.GetObject("wide_tile_yellow", resourceCulture)
				Return CType(obj,System.Drawing.Bitmap)
			End Get
		End Property
	End Module
End Namespace
