Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0")>  _
    Friend Class keys
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        Friend Sub New()
            MyBase.New()
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("KeyboardKey.keys", GetType(keys).Assembly)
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
        
        Friend Shared ReadOnly Property key0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("key0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property key1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("key1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property key1ت() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("key1ت", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property key2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("key2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property key3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("key3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property key4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("key4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property key5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("key5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property key6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("key6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property key7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("key7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property key8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("key8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property key9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("key9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyAlt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyAlt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyBackspace() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyBackspace", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyCapsLock() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyCapsLock", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyEnter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyEnter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyEqual() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyEqual", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocus0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocus0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocus1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocus1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocus1ت() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocus1ت", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocus2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocus2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocus3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocus3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocus4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocus4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocus5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocus5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocus6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocus6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocus7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocus7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocus8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocus8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocus9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocus9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusAlt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusAlt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusBackspace() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusBackspace", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusCapsLock() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusCapsLock", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusEnter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusEnter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusEqual() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusEqual", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusLeftCtrl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusLeftCtrl", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusLeftShift() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusLeftShift", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusMinus() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusMinus", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusRightCtrl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusRightCtrl", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusRightShift() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusRightShift", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusSpace() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusSpace", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusStar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusStar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocussت() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocussت", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusTab() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusTab", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusء() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusء", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusؤ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusؤ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusئ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusئ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusا() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusا", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusب() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusب", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusة() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusة", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusث() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusث", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusج() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusج", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusح() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusح", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusخ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusخ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusد() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusد", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusذ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusذ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusر() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusر", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusز() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusز", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusس() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusس", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusش() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusش", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusص() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusص", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusض() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusض", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusط() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusط", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusظ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusظ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusع() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusع", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusغ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusغ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusف() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusف", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusق() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusق", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusك() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusك", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusل() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusل", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusلا() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusلا", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusم() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusم", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusن() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusن", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusه() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusه", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusو() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusو", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusى() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusى", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyFocusي() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyFocusي", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyLeftCtrl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyLeftCtrl", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyLeftShift() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyLeftShift", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyMinus() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyMinus", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressed0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressed0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressed1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressed1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressed1ت() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressed1ت", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressed2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressed2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressed3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressed3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressed4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressed4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressed5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressed5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressed6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressed6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressed7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressed7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressed8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressed8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressed9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressed9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedAlt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedAlt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedBackspace() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedBackspace", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedCapsLock() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedCapsLock", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedEnter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedEnter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedEqual() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedEqual", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedLeftCtrl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedLeftCtrl", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedLeftShift() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedLeftShift", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedMinus() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedMinus", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedRightCtrl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedRightCtrl", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedRightShift() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedRightShift", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedSpace() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedSpace", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedStar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedStar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedTab() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedTab", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedء() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedء", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedؤ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedؤ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedئ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedئ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedا() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedا", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedب() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedب", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedة() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedة", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedث() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedث", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedج() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedج", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedح() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedح", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedخ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedخ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedد() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedد", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedذ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedذ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedر() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedر", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedز() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedز", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedس() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedس", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedش() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedش", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedص() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedص", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedض() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedض", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedط() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedط", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedظ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedظ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedع() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedع", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedغ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedغ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedف() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedف", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedق() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedق", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedك() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedك", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedل() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedل", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedلا() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedلا", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedم() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedم", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedن() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedن", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedه() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedه", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedو() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedو", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedى() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedى", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyPressedي() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyPressedي", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyRightCtrl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyRightCtrl", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyRightShift() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyRightShift", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keySpace() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keySpace", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyStar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyStar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keysت() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keysت", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyTab() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyTab", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyء() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyء", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyؤ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyؤ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyئ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyئ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyا() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyا", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyب() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyب", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyة() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyة", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyث() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyث", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyج() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyج", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyح() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyح", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyخ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyخ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyد() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyد", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyذ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyذ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyر() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyر", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyز() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyز", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyس() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyس", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyش() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyش", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyص() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyص", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyض() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyض", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyط() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyط", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyظ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyظ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyع() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyع", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyغ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyغ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyف() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyف", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyق() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyق", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyك() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyك", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyل() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyل", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyلا() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyلا", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyم() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyم", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyن() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyن", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyه() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyه", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyو() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyو", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyى() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyى", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property keyي() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keyي", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
