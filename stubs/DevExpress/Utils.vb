' Stand-in (replacement) for DevExpress.Utils and DevExpress.Drawing, written for this project:
' only the helper types its forms and designers use. Most are plain property holders.

Namespace DevExpress.Utils

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    ''' <summary>
    ''' Only None and Numeric exist in this stub, while DevExpress also defines DateTime and Custom.
    ''' </summary>
    Public Enum FormatType
        None
        Numeric
    End Enum

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum ToolTipAnchor
        [Default]
    End Enum

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
    End Class

    Public Class AppearanceObject
        ''' <summary>
        ''' Assigning Font leaves Options.UseFont false here, unlike DevExpress, which turns it on.
        ''' </summary>
        Public Property Font As Font
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions

        Friend Shared Function Hizala(h As HorzAlignment) As DataGridViewContentAlignment
            Select Case h
                Case HorzAlignment.Center : Return DataGridViewContentAlignment.MiddleCenter
                Case HorzAlignment.Far : Return DataGridViewContentAlignment.MiddleRight
                Case HorzAlignment.Near : Return DataGridViewContentAlignment.MiddleLeft
            End Select
            Return DataGridViewContentAlignment.NotSet
        End Function
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    Public Class FormatInfo
        Public Property FormatString As String = ""
        Public Property FormatType As FormatType
    End Class

    Public Class KeyShortcut
        Public ReadOnly Property Key As Keys
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
    End Class

    Public Class ToolTipTitleItem
        Public Property Text As String
    End Class

    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of ToolTipTitleItem)
    End Class

    Public Class DeserializationSettings
        ''' <summary>
        ''' Registering a type does nothing in this stub, unlike DevExpress, which adds it to the
        ''' types its safe deserialization lets through.
        ''' </summary>
        Public Shared Sub RegisterTrustedClass(tip As Type)
        End Sub
    End Class

    ''' <summary>Image holder; Degisince lets the owning control show the image.</summary>
    Public Class ImageOptions
        Friend Degisince As Action
        Private resim, buyukResim As Image
        Public Property Image As Image
            Get
                Return resim
            End Get
            Set(value As Image)
                resim = value
                Degisince?.Invoke()
            End Set
        End Property
        Public Property LargeImage As Image
            Get
                Return buyukResim
            End Get
            Set(value As Image)
                buyukResim = value
                Degisince?.Invoke()
            End Set
        End Property
    End Class
End Namespace

Namespace DevExpress.Drawing

    Public Class DXFont
        Public ReadOnly Property Name As String
        Public ReadOnly Property Size As Single
        Public Sub New(name As String, size As Single)
            Me.Name = name
            Me.Size = size
        End Sub
    End Class

    ''' <summary>Margins in hundredths of an inch.</summary>
    Public Class DXMargins
        Public Property Left As Single
        Public Property Right As Single
        Public Property Top As Single
        Public Property Bottom As Single
        Public Sub New(left As Single, right As Single, top As Single, bottom As Single)
            Me.Left = left : Me.Right = right : Me.Top = top : Me.Bottom = bottom
        End Sub
    End Class
End Namespace
