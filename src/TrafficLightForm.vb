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
    ''' These two pair with GreenPDO above, using the Pdo prefix and Light suffix instead.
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
    ''' As Single, yet every name takes that type, so all 76 Duration fields are 32-bit Single
    ''' with about seven significant digits. Each starts at 0 until assigned, so a zero here can
    ''' mean either a real zero or a value never set. Each form instance holds its own copy.
    ''' </summary>
    Dim Duration1, Duration2, Duration3, Duration4, Duration5, Duration6, Duration7, Duration8, Duration9, Duration10, Duration11, Duration12, Duration13, Duration14, Duration15, Duration16, Duration17, Duration18, Duration19, Duration20, Duration21, Duration22, Duration23, Duration24, Duration25, Duration26, Duration27, Duration28, Duration29, Duration30, Duration31, Duration32, Duration33, Duration34, Duration35, Duration36, Duration37, Duration38, Duration39, Duration40, Duration41, Duration42, Duration43, Duration44, Duration45, Duration46, Duration47, Duration48, Duration49, Duration50, Duration51, Duration52, Duration53, Duration54, Duration55, Duration56, Duration57, Duration58, Duration59, Duration60, Duration61, Duration62, Duration63, Duration64, Duration65, Duration66, Duration67, Duration68, Duration69, Duration70, Duration71, Duration72, Duration73, Duration74, Duration75, Duration76 As Single
    ''' <summary>
    ''' These 29 Single fields match the 29 ValueLabel fields and the 29 light groups in count.
    ''' Their names are the same abbreviations used in the light field names, such as EQ with
    ''' GreenEqBox. Like the Duration fields they read 0 until assigned. Renaming one means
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
