' Stand-in for DevExpress.Utils, DevExpress.Utils.Svg and DevExpress.Data.Mask: appearance, image options,
' enums and mask settings that the designers set. They are kept as plain values.
Imports System.ComponentModel

Namespace DevExpress.Utils
    Public Enum DefaultBoolean
        [True]
        [False]
    End Enum

    Public Enum HorzAlignment
        Center
        Far
    End Enum

    Public Enum GroupStyle
        Title
        Light
    End Enum

    Public Class AppearanceOptions
        Public Property UseTextOptions As Boolean
        Public Property UseFont As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
    End Class

    Public Class AppearanceObject
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
        Public Property Font As Font
        Public Property BackColor As Color
        Public Property ForeColor As Color
    End Class

    ''' <summary>Image and SvgImage of a button, bar item or form icon.</summary>
    Public Class ImageOptions
        Public Property Image As Image
        Public Property SvgImage As Svg.SvgImage
    End Class
End Namespace

Namespace DevExpress.Utils.Svg
    ''' <summary>An SVG picture of the forms' resources (resx data converts from Byte(), resgen stores it serialized); nothing
    ''' here draws SVG, so its bytes are not kept.</summary>
    <Serializable, TypeConverter(GetType(SvgImageConverter))>
    Public Class SvgImage
    End Class

    Public Class SvgImageConverter
        Inherits TypeConverter
        Public Overrides Function CanConvertFrom(context As ITypeDescriptorContext, sourceType As Type) As Boolean
            Return sourceType Is GetType(Byte()) OrElse MyBase.CanConvertFrom(context, sourceType)
        End Function
        Public Overrides Function ConvertFrom(context As ITypeDescriptorContext, culture As Globalization.CultureInfo, value As Object) As Object
            If TypeOf value Is Byte() Then Return New SvgImage()
            Return MyBase.ConvertFrom(context, culture, value)
        End Function
    End Class
End Namespace

Namespace DevExpress.Data.Mask
    Public Class NumericMaskManager
        Public Enum ValueAfterDelete
            Null
            Zero
            ZeroThenNull
            ZeroValue
        End Enum
    End Class

    Public Class SimpleMaskManager
    End Class
End Namespace

Namespace DevExpress.Data.Mask.Internal
    ''' <summary>Mask settings of an editor: the designer sets them by name; they are kept.</summary>
    Public Class MaskSettings(Of T)
        Private ReadOnly values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Public Sub [Set](name As String, value As Object)
            values(name) = value
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Mask
    Public Enum MaskType
        None
    End Enum
End Namespace
