<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0")> Friend Class frmFormTest
    Private Shared resourceMan As Global.System.Resources.ResourceManager

    Private Shared resourceCulture As Global.System.Globalization.CultureInfo

    Friend Sub New()
        MyBase.New()
    End Sub

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Super_Beam_Calc.frmFormTest", GetType(frmFormTest).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set(ByVal value As Global.System.Globalization.CultureInfo)
            resourceCulture = value
        End Set
    End Property

    Friend Shared ReadOnly Property GradientPanelXP1_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("GradientPanelXP1.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property GradientPanelXP1_DrawGrid() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("GradientPanelXP1.DrawGrid", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property GradientPanelXP1_GridSize() As System.Drawing.Size
        Get
            Dim obj As Object = ResourceManager.GetObject("GradientPanelXP1.GridSize", resourceCulture)
            Return CType(obj, System.Drawing.Size)
        End Get
    End Property

    Friend Shared ReadOnly Property GradientPanelXP1_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("GradientPanelXP1.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property GradientPanelXP1_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("GradientPanelXP1.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property GradientPanelXP1_SnapToGrid() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("GradientPanelXP1.SnapToGrid", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand1_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand1.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand1_DrawGrid() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand1.DrawGrid", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand1_GridSize() As System.Drawing.Size
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand1.GridSize", resourceCulture)
            Return CType(obj, System.Drawing.Size)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand1_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand1.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand1_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand1.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand1_SnapToGrid() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand1.SnapToGrid", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand2_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand2.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand2_DrawGrid() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand2.DrawGrid", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand2_GridSize() As System.Drawing.Size
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand2.GridSize", resourceCulture)
            Return CType(obj, System.Drawing.Size)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand2_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand2.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand2_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand2.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand2_SnapToGrid() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand2.SnapToGrid", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand3_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand3.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand3_DrawGrid() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand3.DrawGrid", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand3_GridSize() As System.Drawing.Size
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand3.GridSize", resourceCulture)
            Return CType(obj, System.Drawing.Size)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand3_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand3.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand3_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand3.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand3_SnapToGrid() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand3.SnapToGrid", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand4_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand4.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand4_DrawGrid() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand4.DrawGrid", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand4_GridSize() As System.Drawing.Size
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand4.GridSize", resourceCulture)
            Return CType(obj, System.Drawing.Size)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand4_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand4.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand4_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand4.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand4_SnapToGrid() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand4.SnapToGrid", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand5_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand5.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand5_DrawGrid() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand5.DrawGrid", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand5_GridSize() As System.Drawing.Size
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand5.GridSize", resourceCulture)
            Return CType(obj, System.Drawing.Size)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand5_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand5.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand5_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand5.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand5_SnapToGrid() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand5.SnapToGrid", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand6_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand6.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand6_DrawGrid() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand6.DrawGrid", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand6_GridSize() As System.Drawing.Size
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand6.GridSize", resourceCulture)
            Return CType(obj, System.Drawing.Size)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand6_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand6.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand6_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand6.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand6_SnapToGrid() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand6.SnapToGrid", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand7_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand7.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand7_DrawGrid() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand7.DrawGrid", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand7_GridSize() As System.Drawing.Size
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand7.GridSize", resourceCulture)
            Return CType(obj, System.Drawing.Size)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand7_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand7.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand7_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand7.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverButtonBand7_SnapToGrid() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverButtonBand7.SnapToGrid", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton1_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton1.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton1_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton1.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton1_ImageSelected() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton1.ImageSelected", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton1_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton1.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton1_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton1.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton10_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton10.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton10_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton10.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton10_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton10.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton10_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton10.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton11_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton11.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton11_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton11.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton11_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton11.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton11_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton11.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton12_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton12.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton12_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton12.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton12_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton12.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton12_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton12.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton13_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton13.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton13_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton13.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton13_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton13.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton13_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton13.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton14_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton14.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton14_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton14.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton14_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton14.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton14_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton14.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton15_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton15.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton15_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton15.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton15_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton15.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton15_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton15.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton16_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton16.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton16_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton16.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton16_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton16.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton16_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton16.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton17_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton17.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton17_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton17.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton17_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton17.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton17_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton17.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton18_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton18.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton18_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton18.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton18_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton18.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton18_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton18.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton19_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton19.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton19_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton19.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton19_ImageSelected() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton19.ImageSelected", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton19_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton19.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton19_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton19.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton2_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton2.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton2_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton2.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton2_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton2.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton2_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton2.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton20_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton20.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton20_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton20.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton20_ImageSelected() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton20.ImageSelected", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton20_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton20.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton20_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton20.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton21_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton21.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton21_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton21.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton21_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton21.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton21_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton21.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton22_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton22.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton22_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton22.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton22_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton22.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton22_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton22.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton23_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton23.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton23_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton23.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton23_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton23.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton23_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton23.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton24_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton24.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton24_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton24.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton24_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton24.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton24_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton24.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton25_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton25.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton25_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton25.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton25_ImageSelected() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton25.ImageSelected", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton25_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton25.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton25_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton25.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton26_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton26.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton26_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton26.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton26_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton26.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton26_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton26.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton27_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton27.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton27_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton27.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton27_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton27.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton27_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton27.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton28_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton28.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton28_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton28.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton28_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton28.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton28_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton28.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton29_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton29.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton29_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton29.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton29_ImageSelected() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton29.ImageSelected", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton29_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton29.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton29_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton29.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton3_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton3.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton3_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton3.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton3_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton3.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton3_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton3.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton30_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton30.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton30_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton30.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton30_ImageSelected() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton30.ImageSelected", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton30_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton30.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton30_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton30.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton31_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton31.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton31_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton31.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton31_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton31.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton31_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton31.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton32_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton32.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton32_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton32.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton32_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton32.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton32_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton32.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton33_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton33.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton33_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton33.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton33_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton33.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton33_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton33.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton34_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton34.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton34_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton34.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton34_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton34.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton34_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton34.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton35_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton35.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton35_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton35.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton35_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton35.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton35_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton35.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton36_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton36.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton36_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton36.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton36_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton36.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton36_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton36.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton37_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton37.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton37_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton37.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton37_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton37.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton37_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton37.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton39_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton39.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton39_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton39.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton39_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton39.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton39_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton39.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton4_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton4.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton4_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton4.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton4_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton4.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton4_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton4.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton40_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton40.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton40_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton40.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton40_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton40.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton40_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton40.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton41_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton41.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton41_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton41.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton41_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton41.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton41_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton41.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton42_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton42.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton42_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton42.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton42_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton42.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton42_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton42.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton43_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton43.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton43_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton43.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton43_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton43.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton43_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton43.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton5_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton5.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton5_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton5.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton5_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton5.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton5_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton5.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton6_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton6.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton6_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton6.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton6_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton6.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton6_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton6.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton7_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton7.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton7_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton7.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton7_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton7.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton7_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton7.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton8_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton8.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton8_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton8.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton8_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton8.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton8_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton8.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton9_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton9.DefaultModifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton9_Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton9.Image", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton9_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton9.Locked", resourceCulture)
            Return CType(obj, Boolean)
        End Get
    End Property

    Friend Shared ReadOnly Property HoverGradientButton9_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Dim obj As Object = ResourceManager.GetObject("HoverGradientButton9.Modifiers", resourceCulture)
            Return CType(obj, Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
End Class
