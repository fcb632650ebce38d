Option Strict On
Option Explicit On

Imports System

'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
Partial Friend Class Resources

    Friend Shared ReadOnly Property __arduino_logo() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("__arduino-logo", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property _1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("_1", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property _2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("_2", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property _3() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("_3", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property Image5() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ciz", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property mus128() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("mus128", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
End Class
