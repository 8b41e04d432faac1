Partial Public Class Kolektor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Page settings kept per form instance; the parameterless PageSettings constructor starts from
    ''' the default printer's settings, so they reflect that printer until changed.
    ''' </summary>
    Private PrintPageSettings As New System.Drawing.Printing.PageSettings()
    ''' <summary>
    ''' Arial at 10 points, created once with the form; the ! suffix makes 10.0 a Single, the type
    ''' the Font constructor takes for its size.
    ''' </summary>
    Private PrintFont As New System.Drawing.Font("Arial", 10.0!)

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' The base Form constructor runs first, then InitializeComponent creates the controls; until
    ''' that call returns, every WithEvents control field below is Nothing, so no code may touch
    ''' them earlier.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' disposing is True when called through Dispose rather than from the finalizer, and only then
    ''' may other managed objects such as the components container be released.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing when the designer created no component needing disposal, so
        ' the check avoids a null reference.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths so the base Form releases its own handle and child controls whichever
        ' way disposal was reached.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Control fields are declared WithEvents so that Handles clauses, such as the one on the
    ''' export menu handler, bind to them; assigning a different control to a field moves those
    ''' handlers to the new object.
    ''' </summary>
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Txtfi As System.Windows.Forms.TextBox
    Public WithEvents TxtG As System.Windows.Forms.TextBox
    Public WithEvents TxtEstrechy As System.Windows.Forms.TextBox
    Public WithEvents TxtBeta As System.Windows.Forms.TextBox
    Public WithEvents Txtw As System.Windows.Forms.TextBox
    Public WithEvents TxtTa As System.Windows.Forms.TextBox
    Public WithEvents Txtmalem As System.Windows.Forms.TextBox
    Public WithEvents TxtTin As System.Windows.Forms.TextBox
    Public WithEvents Label3_83 As System.Windows.Forms.Label
    Public WithEvents Label1_46 As System.Windows.Forms.Label
    Public WithEvents Label2_62 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label1_7 As System.Windows.Forms.Label
    Public WithEvents Label1_6 As System.Windows.Forms.Label
    Public WithEvents Label1_5 As System.Windows.Forms.Label
    Public WithEvents Label1_4 As System.Windows.Forms.Label
    Public WithEvents Label3_5 As System.Windows.Forms.Label
    Public WithEvents Label3_4 As System.Windows.Forms.Label
    Public WithEvents Label3_3 As System.Windows.Forms.Label
    Public WithEvents Label3_2 As System.Windows.Forms.Label
    Public WithEvents Label3_1 As System.Windows.Forms.Label
    Public WithEvents Label2_5 As System.Windows.Forms.Label
    Public WithEvents Label2_4 As System.Windows.Forms.Label
    Public WithEvents Label2_3 As System.Windows.Forms.Label
    Public WithEvents Label2_2 As System.Windows.Forms.Label
    Public WithEvents Label2_1 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label3_0 As System.Windows.Forms.Label
    Public WithEvents Label1_1 As System.Windows.Forms.Label
    Public WithEvents Label2_0 As System.Windows.Forms.Label
    Public WithEvents Label1_0 As System.Windows.Forms.Label
    ''' <summary>
    ''' A second group box whose text boxes hold further numeric inputs alongside the first group.
    ''' </summary>
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Txtdz2abs As System.Windows.Forms.TextBox
    Public WithEvents Txtdp2abs As System.Windows.Forms.TextBox
    Public WithEvents TxtLa As System.Windows.Forms.TextBox
    Public WithEvents TxtHa As System.Windows.Forms.TextBox
    Public WithEvents Label2_11 As System.Windows.Forms.Label
    Public WithEvents Label2_10 As System.Windows.Forms.Label
    Public WithEvents Label2_9 As System.Windows.Forms.Label
    Public WithEvents Label2_8 As System.Windows.Forms.Label
    Public WithEvents Label2_7 As System.Windows.Forms.Label
    Public WithEvents Label2_6 As System.Windows.Forms.Label
    Public WithEvents Label3_11 As System.Windows.Forms.Label
    Public WithEvents Label3_10 As System.Windows.Forms.Label
    Public WithEvents Label3_9 As System.Windows.Forms.Label
    Public WithEvents Label3_8 As System.Windows.Forms.Label
    Public WithEvents Label3_7 As System.Windows.Forms.Label
    Public WithEvents Label3_6 As System.Windows.Forms.Label
    Public WithEvents Label1_13 As System.Windows.Forms.Label
    Public WithEvents Label1_12 As System.Windows.Forms.Label
    Public WithEvents Label1_11 As System.Windows.Forms.Label
    Public WithEvents Label1_2 As System.Windows.Forms.Label
    Public WithEvents Label1_10 As System.Windows.Forms.Label
    Public WithEvents Label1_3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Option1 and Option2 are radio buttons; automatic radio buttons sharing one parent container
    ''' uncheck each other, so at most one is selected there.
    ''' </summary>
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents Option1 As System.Windows.Forms.RadioButton
    Public WithEvents Option2 As System.Windows.Forms.RadioButton
    Public WithEvents Picture2 As System.Windows.Forms.PictureBox
    Public WithEvents Picture1 As System.Windows.Forms.PictureBox
    Public WithEvents Frame5 As System.Windows.Forms.GroupBox
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Inputs inside this group, including the combo box below, are read by name from other parts
    ''' of the class, so renaming a field requires updating those references and any Handles
    ''' clauses.
    ''' </summary>
    Public WithEvents TxtLambdaAbs As System.Windows.Forms.TextBox
    Public WithEvents TxtEabsz As System.Windows.Forms.TextBox
    Public WithEvents TxtEabsp As System.Windows.Forms.TextBox
    Public WithEvents Txtalfaabs As System.Windows.Forms.TextBox
    Public WithEvents Txtdabs As System.Windows.Forms.TextBox
    Public WithEvents CmbMaterialAbs As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Labels are kept as fields like the inputs, giving code access to them after
    ''' InitializeComponent has run.
    ''' </summary>
    Public WithEvents Label3_61 As System.Windows.Forms.Label
    Public WithEvents Label3_60 As System.Windows.Forms.Label
    Public WithEvents Label3_59 As System.Windows.Forms.Label
    Public WithEvents Label3_58 As System.Windows.Forms.Label
    Public WithEvents Label3_57 As System.Windows.Forms.Label
    Public WithEvents Label3_56 As System.Windows.Forms.Label
    Public WithEvents Label1_20 As System.Windows.Forms.Label
    Public WithEvents Label1_19 As System.Windows.Forms.Label
    Public WithEvents Label4_2 As System.Windows.Forms.Label
    Public WithEvents Label1_18 As System.Windows.Forms.Label
    Public WithEvents Label1_17 As System.Windows.Forms.Label
    Public WithEvents Label1_16 As System.Windows.Forms.Label
    Public WithEvents Label1_15 As System.Windows.Forms.Label

#End Region

End Class
