'------------------------------------------------------------------------------
' Strongly typed access to the resources in Resources.resx: one property for each image and
' sound that the forms use.
'------------------------------------------------------------------------------

Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ModernOdyssey.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property activevalue() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("activevalue"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property background2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("background2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property background_home() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("background_home"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property background_suitcase() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("background_suitcase"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property coexistence1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("coexistence1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property coexistence2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("coexistence2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property coexistence3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("coexistence3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Corridor() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Corridor")
            End Get
        End Property

        Friend ReadOnly Property diversity1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("diversity1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property diversity2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("diversity2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property diversity3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("diversity3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property education1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("education1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property education2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("education2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property education3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("education3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property equality1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("equality1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property equality2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("equality2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property equality3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("equality3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property erasmus() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("erasmus"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property freedom1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("freedom1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property freedom2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("freedom2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property freedom3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("freedom3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property h1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("h1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property humanrights1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("humanrights1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property humanrights2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("humanrights2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property humanrights3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("humanrights3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property immigrant() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("immigrant"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property justice1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("justice1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property justice2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("justice2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property justice3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("justice3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property love1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("love1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property love2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("love2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property love3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("love3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property modernod_logo() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("modernod_logo"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property movement1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("movement1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property movement2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("movement2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property movement3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("movement3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property peace1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("peace1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property peace2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("peace2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property peace3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("peace3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property q1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("q1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property q10() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("q10"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property q11() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("q11"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property q12() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("q12"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property q2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("q2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property q3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("q3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property q4() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("q4"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property q5() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("q5"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property q6() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("q6"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property q7() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("q7"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property q8() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("q8"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property q9() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("q9"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property refugee() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("refugee"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property safety1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("safety1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property safety2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("safety2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property safety3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("safety3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property solidarity1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("solidarity1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property solidarity2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("solidarity2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property solidarity3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("solidarity3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property suitcase() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("suitcase"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property traveler() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("traveler"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property typerwriter() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("typerwriter")
            End Get
        End Property

        Friend ReadOnly Property v1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("v1"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
