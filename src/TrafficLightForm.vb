<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class TrafficLightForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Dispose runs even if disposing the components
        ' throws. Without it, the form's window handle and child controls would stay
        ' allocated.
        Try
            ' When disposing is False the call comes from the finalizer, and other managed
            ' objects may already be finalized, so components is touched only on an explicit
            ' Dispose. components stays Nothing unless something was added to it, so the check
            ' prevents a null reference.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing disposing through lets the base Form release its own handle and controls
            ' along the same path, managed or finalizer.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These two pair with GreenPDO in TrafficLightForm.Lights.Designer.vb, using the Pdo prefix and
    ''' Light suffix instead.
    ''' </summary>
    Friend WithEvents PdoYellowLight As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PdoRedLight As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents BurGreenLight As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents BurYellowLight As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents BurRedLight As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents g_STR As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents y_STR As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents r_STR As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents CoGreenLight As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents CoYellowLight As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents CoRedLight As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents SdGreenLight As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents SdYellowLight As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents SdRedLight As Microsoft.VisualBasic.PowerPacks.RectangleShape

    ''' <summary>
    ''' Dim at class level declares Private fields. In a comma list only the last name carries
    ''' As Single, yet every name takes that type, so all 76 Answer fields are 32-bit Single
    ''' with about seven significant digits. Each starts at 0 until assigned, so a zero here can
    ''' mean either a real zero or a value never set. Each form instance holds its own copy.
    ''' </summary>
    Dim Answer1, Answer2, Answer3, Answer4, Answer5, Answer6, Answer7, Answer8, Answer9, Answer10, Answer11, Answer12, Answer13, Answer14, Answer15, Answer16, Answer17, Answer18, Answer19, Answer20, Answer21, Answer22, Answer23, Answer24, Answer25, Answer26, Answer27, Answer28, Answer29, Answer30, Answer31, Answer32, Answer33, Answer34, Answer35, Answer36, Answer37, Answer38, Answer39, Answer40, Answer41, Answer42, Answer43, Answer44, Answer45, Answer46, Answer47, Answer48, Answer49, Answer50, Answer51, Answer52, Answer53, Answer54, Answer55, Answer56, Answer57, Answer58, Answer59, Answer60, Answer61, Answer62, Answer63, Answer64, Answer65, Answer66, Answer67, Answer68, Answer69, Answer70, Answer71, Answer72, Answer73, Answer74, Answer75, Answer76 As Single
    ''' <summary>
    ''' These 29 Single fields match the 29 ValueLabel fields and the 29 light groups in count.
    ''' Their names are the same abbreviations used in the light field names, such as EQ with
    ''' GreenEqBox. Like the Answer fields they read 0 until assigned. Renaming one means
    ''' updating its ValueLabel and light trio by hand, because nothing in the code ties them
    ''' together.
    ''' </summary>
    Dim EQ, RT, EC, EE, IT, PD, PR, TP, RC, CL, ASC, ASS, CT, QL, CH, CV, JR, AE, ST, CLT, SAT, IL, SG, CTF, PDO, BUR, STR, SD, CO As Single

    ''' <summary>
    ''' InitializeComponent must run first. Every WithEvents control and shape field is Nothing
    ''' until it does, so any code added here that touches a label or light has to come after
    ''' this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
