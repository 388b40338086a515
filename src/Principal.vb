' Holds the designer-managed half of the Principal form: a few private working fields plus Friend
' WithEvents references to its buttons, radio buttons, text boxes, labels and picture boxes. Being
' Partial, these members merge at compile time with every other Partial Principal declaration,
' which is where the controls are created and assigned; until then each reference is Nothing.
' WithEvents lets handlers declared with Handles on these fields attach automatically whenever a
' control is assigned, and Friend exposes the controls to other code in the same assembly.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Principal
    Inherits System.Windows.Forms.Form

    '
    ' DECLARACION DE VARIABLES GLOBALES QUE SE UTILIZARÁN EN TODO EL PROGRAMA
    '
    ''' <summary>
    ''' A class-level Dim is Private to Principal and lives as long as the form. It starts at 0.
    ''' </summary>
    Dim NLugares As Integer
    ''' <summary>
    ''' Like NLugares, it is Private to the form and reads 0 until something assigns it, so a check
    ''' made before any calculation sees 0.
    ''' </summary>
    Dim VectorCalculado As Integer       ' Para verificar si se calcula vector normal AB o BA
    '
    '--- Para almacenar los coeficientes de las ecuaciones ---
    '

    '--- Parametros para generar los lugares geométricos ---

    Dim distancia As Double

    '
    '--- Variables para obtener los parámetros de cada ecuación ------------------------------------
    '

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The _P4 suffix groups these fields; each Xini/Xfin, Yini/Yfin and Zini/Zfin pair is a pair
    ''' of TextBoxes, so their values reach numeric code only as Text strings that have to be parsed
    ''' first.
    ''' </summary>
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents AgregarLugares_P4 As System.Windows.Forms.Button
    Friend WithEvents OpcionUtilizarYZ_P4 As System.Windows.Forms.RadioButton
    Friend WithEvents OpcionUtilizarXZ_P4 As System.Windows.Forms.RadioButton
    Friend WithEvents OpcionUtilizarXY_P4 As System.Windows.Forms.RadioButton
    Friend WithEvents Zfin_P4 As System.Windows.Forms.TextBox
    Friend WithEvents Zini_P4 As System.Windows.Forms.TextBox
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Yfin_P4 As System.Windows.Forms.TextBox
    Friend WithEvents Yini_P4 As System.Windows.Forms.TextBox
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents NPuntos_P4 As System.Windows.Forms.TextBox
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents Xfin_P4 As System.Windows.Forms.TextBox
    Friend WithEvents Xini_P4 As System.Windows.Forms.TextBox
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents EtiquetaPlano2_P4 As System.Windows.Forms.TextBox
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label261 As System.Windows.Forms.Label
    ''' <summary>
    ''' These 2-suffixed coefficient boxes parallel the 1-suffixed A1_P4 to D1_P4 set further down,
    ''' giving two groups of four text entries, each paired with its own EtiquetaPlano text box.
    ''' </summary>
    Friend WithEvents D2_P4 As System.Windows.Forms.TextBox
    Friend WithEvents C2_P4 As System.Windows.Forms.TextBox
    Friend WithEvents B2_P4 As System.Windows.Forms.TextBox
    Friend WithEvents A2_P4 As System.Windows.Forms.TextBox
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents Comentarios_P4 As System.Windows.Forms.Label
    Friend WithEvents EtiquetaRecta_P4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' VdX/VdY/VdZ and, below, PcX/PcY/PcZ form two groups of three text boxes, one box per axis.
    ''' </summary>
    Friend WithEvents VdZ_P4 As System.Windows.Forms.TextBox
    Friend WithEvents VdY_P4 As System.Windows.Forms.TextBox
    Friend WithEvents VdX_P4 As System.Windows.Forms.TextBox
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents PcZ_P4 As System.Windows.Forms.TextBox
    Friend WithEvents PcY_P4 As System.Windows.Forms.TextBox
    Friend WithEvents PcX_P4 As System.Windows.Forms.TextBox
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents EtiquetaPlano1_P4 As System.Windows.Forms.TextBox
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents D1_P4 As System.Windows.Forms.TextBox
    Friend WithEvents C1_P4 As System.Windows.Forms.TextBox
    Friend WithEvents B1_P4 As System.Windows.Forms.TextBox
    Friend WithEvents A1_P4 As System.Windows.Forms.TextBox
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Label246 As System.Windows.Forms.Label
    ''' <summary>
    ''' Because the field is WithEvents, assigning a different Button to it moves any Handles-bound
    ''' Click handler to the new instance and off the old one.
    ''' </summary>
    Friend WithEvents CalculaRectaInterseccionPlanos As System.Windows.Forms.Button
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    ''' <summary>
    ''' The three OpcionTomar radio buttons are independent fields, so the chosen option is found by
    ''' reading each one's Checked property.
    ''' </summary>
    Friend WithEvents OpcionTomarXt As System.Windows.Forms.RadioButton
    Friend WithEvents OpcionTomarYt As System.Windows.Forms.RadioButton
    Friend WithEvents OpcionTomarZt As System.Windows.Forms.RadioButton
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents LogoIE As System.Windows.Forms.PictureBox
    Friend WithEvents LogoUV As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Like every control field here, Label229 stays Nothing until assigned, so using it earlier
    ''' throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents Label229 As System.Windows.Forms.Label

End Class
