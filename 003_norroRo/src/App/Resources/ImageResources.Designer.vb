Option Strict On
Option Explicit On


Namespace App.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Partial Friend Module ImageResources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property BitmapResource8291() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_BL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8296() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_BM", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_BN", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8306() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_BO", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_BR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8316() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_BS", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8321() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_BT", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8326() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_BW", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8331() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_BY", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8336() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_BZ", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8341() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_CA", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8346() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_CC", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8351() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_CD", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8356() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_CF", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8361() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_CG", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8366() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_CH", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8371() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_CI", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8376() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_CK", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8381() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_CL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8386() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_CM", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8391() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_CN", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8396() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_CO", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_CR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8406() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_CU", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_CV", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8416() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_CW", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8421() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_CX", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8426() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_CY", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8431() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_CZ", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8436() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_DE", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8441() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_DJ", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8581() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_GN", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8586() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_GQ", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8591() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_GR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8596() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_GS", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_GT", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8606() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_GU", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_GW", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8616() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_GY", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8621() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_HK", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8626() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_HN", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8631() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_HR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8636() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_HT", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8641() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_HU", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8646() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_IC", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8651() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_ID", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8656() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_IE", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8661() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_IL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8666() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_IM", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8671() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_IN", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8676() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_IQ", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8681() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_IR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8686() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_IS", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8691() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_IT", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8696() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_JE", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_JM", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8706() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_JO", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_JP", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8716() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_KE", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8721() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_KG", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8726() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_KH", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8731() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_KI", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8871() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_MM", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8876() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_MN", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8881() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_MO", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8886() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_MP", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8891() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_MQ", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8896() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_MR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_MS", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8906() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_MT", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_MU", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8916() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_MV", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8921() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_MW", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8926() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_MX", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8931() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_MY", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8936() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_MZ", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8941() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_NA", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8946() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_NC", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8951() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_NE", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8956() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_NF", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8961() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_NG", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8966() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_NI", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8971() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_NL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8976() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_NO", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8981() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_NP", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8986() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_NR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8991() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_NU", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource8996() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_NZ", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_OM", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9006() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_PA", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_PE", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9016() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_PF", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9021() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_PG", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9161() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_SR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9166() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_SS", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9171() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_ST", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9176() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_SV", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9181() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_SY", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9186() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_SZ", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9191() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_TC", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9196() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_TD", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_TF", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9206() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_TG", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_TH", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9216() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_TJ", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9221() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_TK", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9226() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_TL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9231() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_TM", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9236() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_TN", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9241() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_TO", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9246() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_TR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9251() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_TT", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9256() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_TV", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_TW", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9266() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_TZ", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9271() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_UA", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9276() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_UG", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9281() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_US", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9286() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_UY", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9291() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_UZ", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9296() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_VA", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_VC", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9306() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_VE", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource9311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_VG", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

    End Module
End Namespace
