' The program's images; each is a blank placeholder (Resources/Blank.png) for the missing art.
Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Remedies_By__Playing_Cards.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property C1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("C1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C10() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("C10"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C11() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("C11"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C12() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("C12"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C13() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("C13"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("C2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("C3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("C4"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C5() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("C5"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C7() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("C7"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C8() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("C8"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C9() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("C9"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("D1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D10() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("D10"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D11() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("D11"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D12() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("D12"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D13() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("D13"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("D2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("D3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("D4"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D5() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("D5"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D6() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("D6"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D7() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("D7"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D8() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("D8"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D9() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("D9"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("S1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S10() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("S10"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S11() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("S11"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S12() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("S12"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S13() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("S13"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("S2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("S3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("S4"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S5() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("S5"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S6() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("S6"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S7() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("S7"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S8() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("S8"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S9() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("S9"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _01__Aries() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_01__Aries"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _02__Taurus() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_02__Taurus"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _03__Gemini() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_03__Gemini"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _04_Cancer() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_04_Cancer"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _05__Leo1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_05__Leo1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _06__Virgo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_06__Virgo"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _07__Libra() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_07__Libra"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _08__Scorpio() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_08__Scorpio"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _09__Sagitar() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_09__Sagitar"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_10"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10__Capricon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_10__Capricon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _11() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_11"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _11__Aquarius() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_11__Aquarius"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_12"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12__Pices() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_12__Pices"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_13"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_4"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _5() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_5"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _6() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_6"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _6c() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_6c"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _7() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_7"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _8() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_8"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _9() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_9"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lY() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("lY"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
