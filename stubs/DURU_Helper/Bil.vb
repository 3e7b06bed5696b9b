' Stand-in for DURU_Helper.Bil: the program's version text shown on its labels.
Namespace DURU_Helper
    Public Module Bil
        Public ReadOnly Property LabelSürüm As String
            <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
            Get
                Return Reflection.Assembly.GetCallingAssembly().GetName().Version.ToString()
            End Get
        End Property
    End Module
End Namespace
