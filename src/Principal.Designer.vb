Partial Class Principal
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Principal))
        Me.GrupoLugaresGeometricos = New System.Windows.Forms.GroupBox()
        Me.Label265 = New System.Windows.Forms.Label()
        Me.Label264 = New System.Windows.Forms.Label()
        Me.Label263 = New System.Windows.Forms.Label()
        Me.LogoIE = New System.Windows.Forms.PictureBox()
        Me.EliminarTodosLosLugares = New System.Windows.Forms.Button()
        Me.LogoUV = New System.Windows.Forms.PictureBox()
        Me.ListadoLugaresGeometricos = New System.Windows.Forms.CheckedListBox()
        Me.DatosAdicionales = New System.Windows.Forms.GroupBox()
        Me.Label229 = New System.Windows.Forms.Label()
        Me.DatosAdicionalesLugarGeometrico = New System.Windows.Forms.TextBox()
        Me.EliminaLugar = New System.Windows.Forms.Button()
        Me.BotonGraficar = New System.Windows.Forms.Button()
        Me.GrupoGenerarNuevoLugarGeometrico = New System.Windows.Forms.GroupBox()
        Me.OpcionesLugares = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.AgregarPunto = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.EtiquetaPunto = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PZ = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PY = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PX = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.AgregarVector = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Oz = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Oy = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Ox = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.EtiquetaVector = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.VectorResultante = New System.Windows.Forms.Label()
        Me.EtiquetaPuntoB = New System.Windows.Forms.TextBox()
        Me.EtiquetaPuntoA = New System.Windows.Forms.TextBox()
        Me.CalcularBA = New System.Windows.Forms.Button()
        Me.CalcularAB = New System.Windows.Forms.Button()
        Me.E23 = New System.Windows.Forms.Label()
        Me.E22 = New System.Windows.Forms.Label()
        Me.E21 = New System.Windows.Forms.Label()
        Me.E20 = New System.Windows.Forms.Label()
        Me.Bz = New System.Windows.Forms.TextBox()
        Me.E19 = New System.Windows.Forms.Label()
        Me.By = New System.Windows.Forms.TextBox()
        Me.E18 = New System.Windows.Forms.Label()
        Me.Bx = New System.Windows.Forms.TextBox()
        Me.E17 = New System.Windows.Forms.Label()
        Me.E15 = New System.Windows.Forms.Label()
        Me.E14 = New System.Windows.Forms.Label()
        Me.E13 = New System.Windows.Forms.Label()
        Me.E12 = New System.Windows.Forms.Label()
        Me.Az = New System.Windows.Forms.TextBox()
        Me.E11 = New System.Windows.Forms.Label()
        Me.Ay = New System.Windows.Forms.TextBox()
        Me.E10 = New System.Windows.Forms.Label()
        Me.Ax = New System.Windows.Forms.TextBox()
        Me.E9 = New System.Windows.Forms.Label()
        Me.OpcionCalculaVectorDosPuntos = New System.Windows.Forms.RadioButton()
        Me.OpcionDarComponentesVector = New System.Windows.Forms.RadioButton()
        Me.E4 = New System.Windows.Forms.Label()
        Me.E3 = New System.Windows.Forms.Label()
        Me.E2 = New System.Windows.Forms.Label()
        Me.E5 = New System.Windows.Forms.Label()
        Me.Vz = New System.Windows.Forms.TextBox()
        Me.E7 = New System.Windows.Forms.Label()
        Me.Vy = New System.Windows.Forms.TextBox()
        Me.E6 = New System.Windows.Forms.Label()
        Me.Vx = New System.Windows.Forms.TextBox()
        Me.E1 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.AgregarVectores2 = New System.Windows.Forms.Button()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.AnguloEntreVectores = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.ProdPunto = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.NombreVC_P = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.NombreVB_P = New System.Windows.Forms.TextBox()
        Me.NombreVA_P = New System.Windows.Forms.TextBox()
        Me.CalculaProductos = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ZVC_P = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.YVC_P = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.XVC_P = New System.Windows.Forms.TextBox()
        Me.ZVB_P = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.YVB_P = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.XVB_P = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.ZVA_P = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.YVA_P = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.XVA_P = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.AgregarRecta1 = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.NP_R1 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Tfin_R1 = New System.Windows.Forms.TextBox()
        Me.Tini_R1 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.EtiquetaRecta1 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.FS_EtiquetaTIgual = New System.Windows.Forms.Label()
        Me.FS_ZConstante = New System.Windows.Forms.TextBox()
        Me.FS_YConstante = New System.Windows.Forms.TextBox()
        Me.FS_XConstante = New System.Windows.Forms.TextBox()
        Me.FS_EtiquetaZConstante = New System.Windows.Forms.Label()
        Me.FS_EtiquetaYConstante = New System.Windows.Forms.Label()
        Me.FS_EtiquetaXConstante = New System.Windows.Forms.Label()
        Me.FS_IncluirZ = New System.Windows.Forms.CheckBox()
        Me.FS_IncluirY = New System.Windows.Forms.CheckBox()
        Me.FS_IncluirX = New System.Windows.Forms.CheckBox()
        Me.FS_VdZ = New System.Windows.Forms.TextBox()
        Me.FS_PiZ = New System.Windows.Forms.TextBox()
        Me.FS_Z = New System.Windows.Forms.Label()
        Me.FS_LineaZ = New System.Windows.Forms.Label()
        Me.FS_VdY = New System.Windows.Forms.TextBox()
        Me.FS_PiY = New System.Windows.Forms.TextBox()
        Me.FS_Y = New System.Windows.Forms.Label()
        Me.FS_LineaY = New System.Windows.Forms.Label()
        Me.FS_IgualYZ = New System.Windows.Forms.Label()
        Me.FS_VdX = New System.Windows.Forms.TextBox()
        Me.FS_PiX = New System.Windows.Forms.TextBox()
        Me.FS_X = New System.Windows.Forms.Label()
        Me.FP_tY = New System.Windows.Forms.Label()
        Me.FP_VdY = New System.Windows.Forms.TextBox()
        Me.FP_PiY = New System.Windows.Forms.TextBox()
        Me.FP_Y = New System.Windows.Forms.Label()
        Me.FP_MASY = New System.Windows.Forms.Label()
        Me.FP_tZ = New System.Windows.Forms.Label()
        Me.FP_VdZ = New System.Windows.Forms.TextBox()
        Me.FP_PiZ = New System.Windows.Forms.TextBox()
        Me.FP_Z = New System.Windows.Forms.Label()
        Me.FP_MASZ = New System.Windows.Forms.Label()
        Me.FP_tX = New System.Windows.Forms.Label()
        Me.FP_VdX = New System.Windows.Forms.TextBox()
        Me.FP_PiX = New System.Windows.Forms.TextBox()
        Me.FP_X = New System.Windows.Forms.Label()
        Me.DeterminaFormasRestantes = New System.Windows.Forms.Button()
        Me.OpcionFormaSimetrica = New System.Windows.Forms.RadioButton()
        Me.OpcionFormaParametrica = New System.Windows.Forms.RadioButton()
        Me.FV_VdZ = New System.Windows.Forms.TextBox()
        Me.FV_VdY = New System.Windows.Forms.TextBox()
        Me.FV_VdX = New System.Windows.Forms.TextBox()
        Me.FV_Coma3 = New System.Windows.Forms.Label()
        Me.FV_Coma4 = New System.Windows.Forms.Label()
        Me.FV_CorcheteFinal = New System.Windows.Forms.Label()
        Me.FV_PiZ = New System.Windows.Forms.TextBox()
        Me.FV_PiY = New System.Windows.Forms.TextBox()
        Me.FV_PiX = New System.Windows.Forms.TextBox()
        Me.FV_XYZ = New System.Windows.Forms.Label()
        Me.OpcionFormaVectorial = New System.Windows.Forms.RadioButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.FV_Coma1 = New System.Windows.Forms.Label()
        Me.FV_Coma2 = New System.Windows.Forms.Label()
        Me.FP_MASX = New System.Windows.Forms.Label()
        Me.FS_LineaX = New System.Windows.Forms.Label()
        Me.FS_IgualXY = New System.Windows.Forms.Label()
        Me.FV_SignoSuma = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.AgregarR2 = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.NP_R2 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Tfin_R2 = New System.Windows.Forms.TextBox()
        Me.Tini_R2 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.EtiquetaRecta2 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.R2_ElegirVDEcuacion = New System.Windows.Forms.Label()
        Me.R2_ElegirPCEcuacion = New System.Windows.Forms.Label()
        Me.R2_NombrePcB = New System.Windows.Forms.TextBox()
        Me.R2_NombrePcA = New System.Windows.Forms.TextBox()
        Me.R2_Parentesis2PcB = New System.Windows.Forms.Label()
        Me.R2_PBZ = New System.Windows.Forms.TextBox()
        Me.R2_ComaYZPcB = New System.Windows.Forms.Label()
        Me.R2_PBY = New System.Windows.Forms.TextBox()
        Me.R2_ComaXYPcB = New System.Windows.Forms.Label()
        Me.R2_PBX = New System.Windows.Forms.TextBox()
        Me.R2_Parentesis1PcB = New System.Windows.Forms.Label()
        Me.R2_EtiquetaZPAB = New System.Windows.Forms.Label()
        Me.R2_EtiquetaYPAB = New System.Windows.Forms.Label()
        Me.R2_EtiquetaXPAB = New System.Windows.Forms.Label()
        Me.R2_Parentesis2PcA = New System.Windows.Forms.Label()
        Me.R2_PAZ = New System.Windows.Forms.TextBox()
        Me.R2_ComaYZPcA = New System.Windows.Forms.Label()
        Me.R2_PAY = New System.Windows.Forms.TextBox()
        Me.R2_ComaXYPcA = New System.Windows.Forms.Label()
        Me.R2_PAX = New System.Windows.Forms.TextBox()
        Me.R2_Parentesis1PcA = New System.Windows.Forms.Label()
        Me.R2_ElegirAoB = New System.Windows.Forms.GroupBox()
        Me.R2_UsarB = New System.Windows.Forms.RadioButton()
        Me.R2_UsarA = New System.Windows.Forms.RadioButton()
        Me.R2_EtiquetaVd = New System.Windows.Forms.Label()
        Me.R2_EtiquetaPc = New System.Windows.Forms.Label()
        Me.R2_Parentesis2Pc = New System.Windows.Forms.Label()
        Me.R2_PcZ = New System.Windows.Forms.TextBox()
        Me.R2_ComaYZPc = New System.Windows.Forms.Label()
        Me.R2_PcY = New System.Windows.Forms.TextBox()
        Me.R2_ComaXYPc = New System.Windows.Forms.Label()
        Me.R2_PcX = New System.Windows.Forms.TextBox()
        Me.R2_Parentesis1Pc = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.EcuacionVectorial = New System.Windows.Forms.Label()
        Me.CalculaEcuacionR2 = New System.Windows.Forms.Button()
        Me.OpcionCalculaVectorialConAyB = New System.Windows.Forms.RadioButton()
        Me.OpcionCalculaVectorialConVdyPc = New System.Windows.Forms.RadioButton()
        Me.R2_EtiquetaZVdPc = New System.Windows.Forms.Label()
        Me.R2_EtiquetaYVdPc = New System.Windows.Forms.Label()
        Me.R2_EtiquetaXVdPc = New System.Windows.Forms.Label()
        Me.R2_Corchete2Vd = New System.Windows.Forms.Label()
        Me.R2_VdZ = New System.Windows.Forms.TextBox()
        Me.R2_ComaYZVd = New System.Windows.Forms.Label()
        Me.R2_VdY = New System.Windows.Forms.TextBox()
        Me.R2_ComaXYVd = New System.Windows.Forms.Label()
        Me.R2_VdX = New System.Windows.Forms.TextBox()
        Me.R2_Corchete1Vd = New System.Windows.Forms.Label()
        Me.R2_ElegirABoBA = New System.Windows.Forms.GroupBox()
        Me.R2_UsarBA = New System.Windows.Forms.RadioButton()
        Me.R2_UsarAB = New System.Windows.Forms.RadioButton()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.EtiquetaPuntoR3 = New System.Windows.Forms.TextBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.PAZ_R3 = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.PAY_R3 = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.PAX_R3 = New System.Windows.Forms.TextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.AgregaLugaresR3 = New System.Windows.Forms.Button()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.DisPL = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.EtiquetaRectaR3 = New System.Windows.Forms.TextBox()
        Me.VdZ_R3 = New System.Windows.Forms.TextBox()
        Me.VdY_R3 = New System.Windows.Forms.TextBox()
        Me.VdX_R3 = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.PcZ_R3 = New System.Windows.Forms.TextBox()
        Me.PcY_R3 = New System.Windows.Forms.TextBox()
        Me.PcX_R3 = New System.Windows.Forms.TextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.CalculaDistPL = New System.Windows.Forms.Button()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.AgregaLugaresR4 = New System.Windows.Forms.Button()
        Me.Comentario = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.DisL1L2 = New System.Windows.Forms.TextBox()
        Me.EtiquetaPI = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.PiZ_L1L2 = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.PiY_L1L2 = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.PiX_L1L2 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.EtiquetaRectaL2 = New System.Windows.Forms.TextBox()
        Me.VdZ_L2 = New System.Windows.Forms.TextBox()
        Me.VdY_L2 = New System.Windows.Forms.TextBox()
        Me.VdX_L2 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.PcZ_L2 = New System.Windows.Forms.TextBox()
        Me.PcY_L2 = New System.Windows.Forms.TextBox()
        Me.PcX_L2 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.EtiquetaRectaL1 = New System.Windows.Forms.TextBox()
        Me.VdZ_L1 = New System.Windows.Forms.TextBox()
        Me.VdY_L1 = New System.Windows.Forms.TextBox()
        Me.VdX_L1 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PcZ_L1 = New System.Windows.Forms.TextBox()
        Me.PcY_L1 = New System.Windows.Forms.TextBox()
        Me.PcX_L1 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.CalculaPiDisL1L2 = New System.Windows.Forms.Button()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.GrupoDatosGrafico_P1 = New System.Windows.Forms.GroupBox()
        Me.AgregarPlano_P1 = New System.Windows.Forms.Button()
        Me.OpcionIntervaloYZ_P1 = New System.Windows.Forms.RadioButton()
        Me.OpcionIntervaloXZ_P1 = New System.Windows.Forms.RadioButton()
        Me.OpcionIntervaloXY_P1 = New System.Windows.Forms.RadioButton()
        Me.Zfin_P1 = New System.Windows.Forms.TextBox()
        Me.Zini_P1 = New System.Windows.Forms.TextBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Yfin_P1 = New System.Windows.Forms.TextBox()
        Me.Yini_P1 = New System.Windows.Forms.TextBox()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.NPuntos_P1 = New System.Windows.Forms.TextBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Xfin_P1 = New System.Windows.Forms.TextBox()
        Me.Xini_P1 = New System.Windows.Forms.TextBox()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.EtiquetaPlano_P1 = New System.Windows.Forms.TextBox()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.CalculaEcuacionPlano_P1 = New System.Windows.Forms.Button()
        Me.OpcionIndicarTresPuntosPlano = New System.Windows.Forms.RadioButton()
        Me.OpcionIndicarVectorNormalPuntoPlano = New System.Windows.Forms.RadioButton()
        Me.OpcionDarEcuacionPlano = New System.Windows.Forms.RadioButton()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.GrupoEcuacionPlano = New System.Windows.Forms.GroupBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.D_P1 = New System.Windows.Forms.TextBox()
        Me.C_P1 = New System.Windows.Forms.TextBox()
        Me.B_P1 = New System.Windows.Forms.TextBox()
        Me.A_P1 = New System.Windows.Forms.TextBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.GrupoVectorPuntoPlano = New System.Windows.Forms.GroupBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.EtiquetaVN_P1 = New System.Windows.Forms.TextBox()
        Me.EtiquetaP_P1 = New System.Windows.Forms.TextBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.ZP_P1 = New System.Windows.Forms.TextBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.YP_P1 = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.XP_P1 = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.ZVN_P1 = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.YVN_P1 = New System.Windows.Forms.TextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.XVN_P1 = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.GrupoTresPuntosPlano = New System.Windows.Forms.GroupBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.EtiquetaP3_P1 = New System.Windows.Forms.TextBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.ZP3_P1 = New System.Windows.Forms.TextBox()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.YP3_P1 = New System.Windows.Forms.TextBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.XP3_P1 = New System.Windows.Forms.TextBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.EtiquetaP2_P1 = New System.Windows.Forms.TextBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.ZP2_P1 = New System.Windows.Forms.TextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.YP2_P1 = New System.Windows.Forms.TextBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.XP2_P1 = New System.Windows.Forms.TextBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.EtiquetaP1_P1 = New System.Windows.Forms.TextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.ZP1_P1 = New System.Windows.Forms.TextBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.YP1_P1 = New System.Windows.Forms.TextBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.XP1_P1 = New System.Windows.Forms.TextBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.AgregaLugar_P2 = New System.Windows.Forms.Button()
        Me.OpcionUtilizarYZ_P2 = New System.Windows.Forms.RadioButton()
        Me.OpcionUtilizarXZ_P2 = New System.Windows.Forms.RadioButton()
        Me.OpcionUtilizarXY_P2 = New System.Windows.Forms.RadioButton()
        Me.Zfin_P2 = New System.Windows.Forms.TextBox()
        Me.Zini_P2 = New System.Windows.Forms.TextBox()
        Me.Label213 = New System.Windows.Forms.Label()
        Me.Yfin_P2 = New System.Windows.Forms.TextBox()
        Me.Yini_P2 = New System.Windows.Forms.TextBox()
        Me.Label214 = New System.Windows.Forms.Label()
        Me.NPuntosIntervalos_P2 = New System.Windows.Forms.TextBox()
        Me.Label215 = New System.Windows.Forms.Label()
        Me.Xfin_P2 = New System.Windows.Forms.TextBox()
        Me.Xini_P2 = New System.Windows.Forms.TextBox()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.EtiquetaPlano_P2 = New System.Windows.Forms.TextBox()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.D_P2 = New System.Windows.Forms.TextBox()
        Me.C_P2 = New System.Windows.Forms.TextBox()
        Me.B_P2 = New System.Windows.Forms.TextBox()
        Me.A_P2 = New System.Windows.Forms.TextBox()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Label219 = New System.Windows.Forms.Label()
        Me.DistanciaPuntoPlano = New System.Windows.Forms.TextBox()
        Me.EtiquetaPunto_P2 = New System.Windows.Forms.TextBox()
        Me.Label220 = New System.Windows.Forms.Label()
        Me.ZP_P2 = New System.Windows.Forms.TextBox()
        Me.Label221 = New System.Windows.Forms.Label()
        Me.YP_P2 = New System.Windows.Forms.TextBox()
        Me.Label222 = New System.Windows.Forms.Label()
        Me.XP_P2 = New System.Windows.Forms.TextBox()
        Me.Label223 = New System.Windows.Forms.Label()
        Me.CalculaDistanciaPuntoPlano = New System.Windows.Forms.Button()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.AgregarLugares_P3 = New System.Windows.Forms.Button()
        Me.OpcionUtilizarYZ_P3 = New System.Windows.Forms.RadioButton()
        Me.OpcionUtilizarXZ_P3 = New System.Windows.Forms.RadioButton()
        Me.OpcionUtilizarXY_P3 = New System.Windows.Forms.RadioButton()
        Me.Zfin_P3 = New System.Windows.Forms.TextBox()
        Me.Zini_P3 = New System.Windows.Forms.TextBox()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.Yfin_P3 = New System.Windows.Forms.TextBox()
        Me.Yini_P3 = New System.Windows.Forms.TextBox()
        Me.Label225 = New System.Windows.Forms.Label()
        Me.Npuntos_P3 = New System.Windows.Forms.TextBox()
        Me.Label226 = New System.Windows.Forms.Label()
        Me.Xfin_P3 = New System.Windows.Forms.TextBox()
        Me.Xini_P3 = New System.Windows.Forms.TextBox()
        Me.Label227 = New System.Windows.Forms.Label()
        Me.Label228 = New System.Windows.Forms.Label()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Comentario_P3 = New System.Windows.Forms.Label()
        Me.EtiquetaRecta_P3 = New System.Windows.Forms.TextBox()
        Me.VdZ_P3 = New System.Windows.Forms.TextBox()
        Me.VdY_P3 = New System.Windows.Forms.TextBox()
        Me.VdX_P3 = New System.Windows.Forms.TextBox()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.PcZ_P3 = New System.Windows.Forms.TextBox()
        Me.PcY_P3 = New System.Windows.Forms.TextBox()
        Me.PcX_P3 = New System.Windows.Forms.TextBox()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.Label212 = New System.Windows.Forms.Label()
        Me.Label218 = New System.Windows.Forms.Label()
        Me.Label224 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.EtiquetaPlano_P3 = New System.Windows.Forms.TextBox()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.D_P3 = New System.Windows.Forms.TextBox()
        Me.C_P3 = New System.Windows.Forms.TextBox()
        Me.B_P3 = New System.Windows.Forms.TextBox()
        Me.A_P3 = New System.Windows.Forms.TextBox()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.EtiquetaPI_P3 = New System.Windows.Forms.TextBox()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.ZPI_P3 = New System.Windows.Forms.TextBox()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.YPI_P3 = New System.Windows.Forms.TextBox()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.XPI_P3 = New System.Windows.Forms.TextBox()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.CalculaInterseccionRectaPlano = New System.Windows.Forms.Button()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.AgregarLugares_P4 = New System.Windows.Forms.Button()
        Me.OpcionUtilizarYZ_P4 = New System.Windows.Forms.RadioButton()
        Me.OpcionUtilizarXZ_P4 = New System.Windows.Forms.RadioButton()
        Me.OpcionUtilizarXY_P4 = New System.Windows.Forms.RadioButton()
        Me.Zfin_P4 = New System.Windows.Forms.TextBox()
        Me.Zini_P4 = New System.Windows.Forms.TextBox()
        Me.Label253 = New System.Windows.Forms.Label()
        Me.Yfin_P4 = New System.Windows.Forms.TextBox()
        Me.Yini_P4 = New System.Windows.Forms.TextBox()
        Me.Label254 = New System.Windows.Forms.Label()
        Me.NPuntos_P4 = New System.Windows.Forms.TextBox()
        Me.Label255 = New System.Windows.Forms.Label()
        Me.Xfin_P4 = New System.Windows.Forms.TextBox()
        Me.Xini_P4 = New System.Windows.Forms.TextBox()
        Me.Label256 = New System.Windows.Forms.Label()
        Me.Label257 = New System.Windows.Forms.Label()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.OpcionTomarXt = New System.Windows.Forms.RadioButton()
        Me.OpcionTomarYt = New System.Windows.Forms.RadioButton()
        Me.OpcionTomarZt = New System.Windows.Forms.RadioButton()
        Me.Label247 = New System.Windows.Forms.Label()
        Me.EtiquetaPlano2_P4 = New System.Windows.Forms.TextBox()
        Me.Label248 = New System.Windows.Forms.Label()
        Me.Label249 = New System.Windows.Forms.Label()
        Me.Label250 = New System.Windows.Forms.Label()
        Me.Label258 = New System.Windows.Forms.Label()
        Me.Label259 = New System.Windows.Forms.Label()
        Me.Label260 = New System.Windows.Forms.Label()
        Me.Label261 = New System.Windows.Forms.Label()
        Me.D2_P4 = New System.Windows.Forms.TextBox()
        Me.C2_P4 = New System.Windows.Forms.TextBox()
        Me.B2_P4 = New System.Windows.Forms.TextBox()
        Me.A2_P4 = New System.Windows.Forms.TextBox()
        Me.Label262 = New System.Windows.Forms.Label()
        Me.Comentarios_P4 = New System.Windows.Forms.Label()
        Me.EtiquetaRecta_P4 = New System.Windows.Forms.TextBox()
        Me.VdZ_P4 = New System.Windows.Forms.TextBox()
        Me.VdY_P4 = New System.Windows.Forms.TextBox()
        Me.VdX_P4 = New System.Windows.Forms.TextBox()
        Me.Label230 = New System.Windows.Forms.Label()
        Me.Label231 = New System.Windows.Forms.Label()
        Me.Label232 = New System.Windows.Forms.Label()
        Me.PcZ_P4 = New System.Windows.Forms.TextBox()
        Me.PcY_P4 = New System.Windows.Forms.TextBox()
        Me.PcX_P4 = New System.Windows.Forms.TextBox()
        Me.Label233 = New System.Windows.Forms.Label()
        Me.Label234 = New System.Windows.Forms.Label()
        Me.Label235 = New System.Windows.Forms.Label()
        Me.Label236 = New System.Windows.Forms.Label()
        Me.Label237 = New System.Windows.Forms.Label()
        Me.EtiquetaPlano1_P4 = New System.Windows.Forms.TextBox()
        Me.Label238 = New System.Windows.Forms.Label()
        Me.Label239 = New System.Windows.Forms.Label()
        Me.Label240 = New System.Windows.Forms.Label()
        Me.Label241 = New System.Windows.Forms.Label()
        Me.Label242 = New System.Windows.Forms.Label()
        Me.Label243 = New System.Windows.Forms.Label()
        Me.Label244 = New System.Windows.Forms.Label()
        Me.D1_P4 = New System.Windows.Forms.TextBox()
        Me.C1_P4 = New System.Windows.Forms.TextBox()
        Me.B1_P4 = New System.Windows.Forms.TextBox()
        Me.A1_P4 = New System.Windows.Forms.TextBox()
        Me.Label245 = New System.Windows.Forms.Label()
        Me.Label246 = New System.Windows.Forms.Label()
        Me.CalculaRectaInterseccionPlanos = New System.Windows.Forms.Button()
        Me.Label251 = New System.Windows.Forms.Label()
        Me.Label252 = New System.Windows.Forms.Label()
        Me.GrupoLugaresGeometricos.SuspendLayout()
        CType(Me.LogoIE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoUV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DatosAdicionales.SuspendLayout()
        Me.GrupoGenerarNuevoLugarGeometrico.SuspendLayout()
        Me.OpcionesLugares.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.R2_ElegirAoB.SuspendLayout()
        Me.R2_ElegirABoBA.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GrupoDatosGrafico_P1.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GrupoEcuacionPlano.SuspendLayout()
        Me.GrupoVectorPuntoPlano.SuspendLayout()
        Me.GrupoTresPuntosPlano.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.SuspendLayout()
        '
        'GrupoLugaresGeometricos
        '
        Me.GrupoLugaresGeometricos.Controls.Add(Me.Label265)
        Me.GrupoLugaresGeometricos.Controls.Add(Me.Label264)
        Me.GrupoLugaresGeometricos.Controls.Add(Me.Label263)
        Me.GrupoLugaresGeometricos.Controls.Add(Me.LogoIE)
        Me.GrupoLugaresGeometricos.Controls.Add(Me.EliminarTodosLosLugares)
        Me.GrupoLugaresGeometricos.Controls.Add(Me.LogoUV)
        Me.GrupoLugaresGeometricos.Controls.Add(Me.ListadoLugaresGeometricos)
        Me.GrupoLugaresGeometricos.Controls.Add(Me.DatosAdicionales)
        Me.GrupoLugaresGeometricos.Controls.Add(Me.EliminaLugar)
        Me.GrupoLugaresGeometricos.Controls.Add(Me.BotonGraficar)
        Me.GrupoLugaresGeometricos.Location = New System.Drawing.Point(474, 17)
        Me.GrupoLugaresGeometricos.Name = "GrupoLugaresGeometricos"
        Me.GrupoLugaresGeometricos.Size = New System.Drawing.Size(345, 491)
        Me.GrupoLugaresGeometricos.TabIndex = 2
        Me.GrupoLugaresGeometricos.TabStop = False
        Me.GrupoLugaresGeometricos.Text = "LUGARES GEOMETRICOS  GENERADOS"
        '
        'Label265
        '
        Me.Label265.AutoSize = True
        Me.Label265.Location = New System.Drawing.Point(127, 434)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(99, 13)
        Me.Label265.TabIndex = 53
        Me.Label265.Text = "COMENTARIOS A:"
        '
        'Label264
        '
        Me.Label264.AutoSize = True
        Me.Label264.Location = New System.Drawing.Point(144, 472)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(77, 13)
        Me.Label264.TabIndex = 52
        Me.Label264.Text = "autor@escuela.example"
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.Location = New System.Drawing.Point(89, 453)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(196, 13)
        Me.Label263.TabIndex = 51
        Me.Label263.Text = "M. en I.B. JUAN PÉREZ GÓMEZ"
        '
        'LogoIE
        '
        Me.LogoIE.Image = CType(resources.GetObject("LogoIE.Image"), System.Drawing.Image)
        Me.LogoIE.Location = New System.Drawing.Point(300, 426)
        Me.LogoIE.Name = "LogoIE"
        Me.LogoIE.Size = New System.Drawing.Size(39, 60)
        Me.LogoIE.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoIE.TabIndex = 50
        Me.LogoIE.TabStop = False
        '
        'EliminarTodosLosLugares
        '
        Me.EliminarTodosLosLugares.Location = New System.Drawing.Point(231, 13)
        Me.EliminarTodosLosLugares.Name = "EliminarTodosLosLugares"
        Me.EliminarTodosLosLugares.Size = New System.Drawing.Size(107, 21)
        Me.EliminarTodosLosLugares.TabIndex = 8
        Me.EliminarTodosLosLugares.TabStop = False
        Me.EliminarTodosLosLugares.Text = "ELIMINAR TODOS"
        Me.EliminarTodosLosLugares.UseVisualStyleBackColor = True
        '
        'LogoUV
        '
        Me.LogoUV.Image = CType(resources.GetObject("LogoUV.Image"), System.Drawing.Image)
        Me.LogoUV.Location = New System.Drawing.Point(12, 426)
        Me.LogoUV.Name = "LogoUV"
        Me.LogoUV.Size = New System.Drawing.Size(71, 59)
        Me.LogoUV.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoUV.TabIndex = 49
        Me.LogoUV.TabStop = False
        '
        'ListadoLugaresGeometricos
        '
        Me.ListadoLugaresGeometricos.FormattingEnabled = True
        Me.ListadoLugaresGeometricos.HorizontalScrollbar = True
        Me.ListadoLugaresGeometricos.Location = New System.Drawing.Point(12, 36)
        Me.ListadoLugaresGeometricos.Name = "ListadoLugaresGeometricos"
        Me.ListadoLugaresGeometricos.Size = New System.Drawing.Size(321, 214)
        Me.ListadoLugaresGeometricos.TabIndex = 6
        Me.ListadoLugaresGeometricos.TabStop = False
        '
        'DatosAdicionales
        '
        Me.DatosAdicionales.Controls.Add(Me.Label229)
        Me.DatosAdicionales.Controls.Add(Me.DatosAdicionalesLugarGeometrico)
        Me.DatosAdicionales.Location = New System.Drawing.Point(6, 300)
        Me.DatosAdicionales.Name = "DatosAdicionales"
        Me.DatosAdicionales.Size = New System.Drawing.Size(333, 121)
        Me.DatosAdicionales.TabIndex = 5
        Me.DatosAdicionales.TabStop = False
        Me.DatosAdicionales.Text = "DATOS ADICIONALES LUGAR GEOMÉTRICO"
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Location = New System.Drawing.Point(83, 161)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(202, 13)
        Me.Label229.TabIndex = 51
        Me.Label229.Text = "M. EN I. B. JUAN PEREZ GOMEZ"
        '
        'DatosAdicionalesLugarGeometrico
        '
        Me.DatosAdicionalesLugarGeometrico.Location = New System.Drawing.Point(6, 16)
        Me.DatosAdicionalesLugarGeometrico.Multiline = True
        Me.DatosAdicionalesLugarGeometrico.Name = "DatosAdicionalesLugarGeometrico"
        Me.DatosAdicionalesLugarGeometrico.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DatosAdicionalesLugarGeometrico.Size = New System.Drawing.Size(321, 95)
        Me.DatosAdicionalesLugarGeometrico.TabIndex = 0
        Me.DatosAdicionalesLugarGeometrico.TabStop = False
        '
        'EliminaLugar
        '
        Me.EliminaLugar.Enabled = False
        Me.EliminaLugar.Location = New System.Drawing.Point(12, 254)
        Me.EliminaLugar.Name = "EliminaLugar"
        Me.EliminaLugar.Size = New System.Drawing.Size(103, 40)
        Me.EliminaLugar.TabIndex = 4
        Me.EliminaLugar.Text = "ELIMINAR SELECCIONADO"
        Me.EliminaLugar.UseVisualStyleBackColor = True
        '
        'BotonGraficar
        '
        Me.BotonGraficar.Enabled = False
        Me.BotonGraficar.Location = New System.Drawing.Point(231, 255)
        Me.BotonGraficar.Name = "BotonGraficar"
        Me.BotonGraficar.Size = New System.Drawing.Size(102, 40)
        Me.BotonGraficar.TabIndex = 3
        Me.BotonGraficar.Text = "GRAFICAR MARCADOS"
        Me.BotonGraficar.UseVisualStyleBackColor = True
        '
        'GrupoGenerarNuevoLugarGeometrico
        '
        Me.GrupoGenerarNuevoLugarGeometrico.Controls.Add(Me.OpcionesLugares)
        Me.GrupoGenerarNuevoLugarGeometrico.Location = New System.Drawing.Point(12, 12)
        Me.GrupoGenerarNuevoLugarGeometrico.Name = "GrupoGenerarNuevoLugarGeometrico"
        Me.GrupoGenerarNuevoLugarGeometrico.Size = New System.Drawing.Size(456, 496)
        Me.GrupoGenerarNuevoLugarGeometrico.TabIndex = 3
        Me.GrupoGenerarNuevoLugarGeometrico.TabStop = False
        Me.GrupoGenerarNuevoLugarGeometrico.Text = "GENERAR NUEVO LUGAR GEOMETRICO"
        '
        'OpcionesLugares
        '
        Me.OpcionesLugares.Controls.Add(Me.TabPage1)
        Me.OpcionesLugares.Controls.Add(Me.TabPage2)
        Me.OpcionesLugares.Controls.Add(Me.TabPage6)
        Me.OpcionesLugares.Controls.Add(Me.TabPage3)
        Me.OpcionesLugares.Controls.Add(Me.TabPage4)
        Me.OpcionesLugares.Controls.Add(Me.TabPage7)
        Me.OpcionesLugares.Controls.Add(Me.TabPage5)
        Me.OpcionesLugares.Controls.Add(Me.TabPage8)
        Me.OpcionesLugares.Controls.Add(Me.TabPage9)
        Me.OpcionesLugares.Controls.Add(Me.TabPage10)
        Me.OpcionesLugares.Controls.Add(Me.TabPage11)
        Me.OpcionesLugares.Location = New System.Drawing.Point(6, 19)
        Me.OpcionesLugares.Name = "OpcionesLugares"
        Me.OpcionesLugares.SelectedIndex = 0
        Me.OpcionesLugares.Size = New System.Drawing.Size(437, 471)
        Me.OpcionesLugares.TabIndex = 4
        Me.OpcionesLugares.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.AgregarPunto)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(429, 445)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "PUNTO"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'AgregarPunto
        '
        Me.AgregarPunto.Location = New System.Drawing.Point(249, 270)
        Me.AgregarPunto.Name = "AgregarPunto"
        Me.AgregarPunto.Size = New System.Drawing.Size(86, 41)
        Me.AgregarPunto.TabIndex = 5
        Me.AgregarPunto.Text = "AGREGAR LUGAR"
        Me.AgregarPunto.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.EtiquetaPunto)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 170)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(319, 84)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "DATOS GRAFICO"
        '
        'EtiquetaPunto
        '
        Me.EtiquetaPunto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaPunto.Location = New System.Drawing.Point(10, 48)
        Me.EtiquetaPunto.Name = "EtiquetaPunto"
        Me.EtiquetaPunto.Size = New System.Drawing.Size(56, 22)
        Me.EtiquetaPunto.TabIndex = 4
        Me.EtiquetaPunto.Text = "P"
        Me.EtiquetaPunto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 21)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 16)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "ETIQUETA:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label55)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.PZ)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.PY)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.PX)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 23)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(319, 141)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "DATOS NUMERICOS"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(7, 26)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(139, 16)
        Me.Label55.TabIndex = 51
        Me.Label55.Text = "GENERAR PUNTO"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(197, 95)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(17, 16)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Z"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(121, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(18, 16)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "Y"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(48, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 16)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "X"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(240, 73)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 16)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = ")"
        '
        'PZ
        '
        Me.PZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PZ.Location = New System.Drawing.Point(178, 71)
        Me.PZ.Name = "PZ"
        Me.PZ.Size = New System.Drawing.Size(56, 22)
        Me.PZ.TabIndex = 3
        Me.PZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(163, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 24)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = ","
        '
        'PY
        '
        Me.PY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PY.Location = New System.Drawing.Point(102, 72)
        Me.PY.Name = "PY"
        Me.PY.Size = New System.Drawing.Size(56, 22)
        Me.PY.TabIndex = 2
        Me.PY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(84, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 24)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = ","
        '
        'PX
        '
        Me.PX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PX.Location = New System.Drawing.Point(26, 72)
        Me.PX.Name = "PX"
        Me.PX.Size = New System.Drawing.Size(56, 22)
        Me.PX.TabIndex = 1
        Me.PX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 16)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "("
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(158, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "COMPONENTES DEL PUNTO:"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.AgregarVector)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(429, 445)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "VECTOR-1"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'AgregarVector
        '
        Me.AgregarVector.Location = New System.Drawing.Point(315, 397)
        Me.AgregarVector.Name = "AgregarVector"
        Me.AgregarVector.Size = New System.Drawing.Size(86, 42)
        Me.AgregarVector.TabIndex = 13
        Me.AgregarVector.Text = "AGREGAR LUGAR"
        Me.AgregarVector.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.Oz)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.Oy)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.Ox)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.EtiquetaVector)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 315)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(394, 76)
        Me.GroupBox4.TabIndex = 15
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "DATOS GRAFICO"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(168, 15)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(127, 16)
        Me.Label40.TabIndex = 56
        Me.Label40.Text = "PUNTO ORIGEN:"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(305, 57)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(17, 16)
        Me.Label33.TabIndex = 55
        Me.Label33.Text = "Z"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(229, 58)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(18, 16)
        Me.Label34.TabIndex = 54
        Me.Label34.Text = "Y"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(153, 58)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(17, 16)
        Me.Label35.TabIndex = 53
        Me.Label35.Text = "X"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(343, 34)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(13, 16)
        Me.Label36.TabIndex = 52
        Me.Label36.Text = ")"
        '
        'Oz
        '
        Me.Oz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oz.Location = New System.Drawing.Point(284, 33)
        Me.Oz.Name = "Oz"
        Me.Oz.Size = New System.Drawing.Size(56, 22)
        Me.Oz.TabIndex = 51
        Me.Oz.Text = "0"
        Me.Oz.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(269, 32)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(16, 24)
        Me.Label37.TabIndex = 50
        Me.Label37.Text = ","
        '
        'Oy
        '
        Me.Oy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oy.Location = New System.Drawing.Point(208, 34)
        Me.Oy.Name = "Oy"
        Me.Oy.Size = New System.Drawing.Size(56, 22)
        Me.Oy.TabIndex = 49
        Me.Oy.Text = "0"
        Me.Oy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(190, 31)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(16, 24)
        Me.Label38.TabIndex = 48
        Me.Label38.Text = ","
        '
        'Ox
        '
        Me.Ox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.FS_PiY.Location = New System.Drawing.Point(161, 238)
        Me.FS_PiY.Name = "FS_PiY"
        Me.FS_PiY.Size = New System.Drawing.Size(40, 20)
        Me.FS_PiY.TabIndex = 15
        Me.FS_PiY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FS_Y
        '
        Me.FS_Y.AutoSize = True
        Me.FS_Y.Enabled = False
        Me.FS_Y.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FS_Y.Location = New System.Drawing.Point(128, 234)
        Me.FS_Y.Name = "FS_Y"
        Me.FS_Y.Size = New System.Drawing.Size(33, 24)
        Me.FS_Y.TabIndex = 64
        Me.FS_Y.Text = "y -"
        '
        'FS_LineaY
        '
        Me.FS_LineaY.AutoSize = True
        Me.FS_LineaY.Enabled = False
        Me.FS_LineaY.Location = New System.Drawing.Point(127, 248)
        Me.FS_LineaY.Name = "FS_LineaY"
        Me.FS_LineaY.Size = New System.Drawing.Size(67, 13)
        Me.FS_LineaY.TabIndex = 66
        Me.FS_LineaY.Text = "__________"
        '
        'FS_IgualYZ
        '
        Me.FS_IgualYZ.AutoSize = True
        Me.FS_IgualYZ.Enabled = False
        Me.FS_IgualYZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FS_IgualYZ.Location = New System.Drawing.Point(202, 243)
        Me.FS_IgualYZ.Name = "FS_IgualYZ"
        Me.FS_IgualYZ.Size = New System.Drawing.Size(18, 24)
        Me.FS_IgualYZ.TabIndex = 68
        Me.FS_IgualYZ.Text = "="
        '
        'FS_VdX
        '
        Me.FS_VdX.Enabled = False
        Me.FS_VdX.Location = New System.Drawing.Point(53, 265)
        Me.FS_VdX.Name = "FS_VdX"
        Me.FS_VdX.Size = New System.Drawing.Size(40, 20)
        Me.FS_VdX.TabIndex = 14
        Me.FS_VdX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FS_PiX
        '
        Me.FS_PiX.Enabled = False
        Me.FS_PiX.Location = New System.Drawing.Point(67, 238)
        Me.FS_PiX.Name = "FS_PiX"
        Me.FS_PiX.Size = New System.Drawing.Size(40, 20)
        Me.FS_PiX.TabIndex = 13
        Me.FS_PiX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FS_X
        '
        Me.FS_X.AutoSize = True
        Me.FS_X.Enabled = False
        Me.FS_X.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FS_X.Location = New System.Drawing.Point(34, 234)
        Me.FS_X.Name = "FS_X"
        Me.FS_X.Size = New System.Drawing.Size(33, 24)
        Me.FS_X.TabIndex = 63
        Me.FS_X.Text = "x -"
        '
        'FP_tY
        '
        Me.FP_tY.AutoSize = True
        Me.FP_tY.Enabled = False
        Me.FP_tY.Location = New System.Drawing.Point(157, 135)
        Me.FP_tY.Name = "FP_tY"
        Me.FP_tY.Size = New System.Drawing.Size(10, 13)
        Me.FP_tY.TabIndex = 37
        Me.FP_tY.Text = "t"
        '
        'FP_VdY
        '
        Me.FP_VdY.Enabled = False
        Me.FP_VdY.Location = New System.Drawing.Point(114, 132)
        Me.FP_VdY.Name = "FP_VdY"
        Me.FP_VdY.Size = New System.Drawing.Size(40, 20)
        Me.FP_VdY.TabIndex = 10
        Me.FP_VdY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FP_PiY
        '
        Me.FP_PiY.Enabled = False
        Me.FP_PiY.Location = New System.Drawing.Point(56, 132)
        Me.FP_PiY.Name = "FP_PiY"
        Me.FP_PiY.Size = New System.Drawing.Size(40, 20)
        Me.FP_PiY.TabIndex = 9
        Me.FP_PiY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FP_Y
        '
        Me.FP_Y.AutoSize = True
        Me.FP_Y.Enabled = False
        Me.FP_Y.Location = New System.Drawing.Point(30, 135)
        Me.FP_Y.Name = "FP_Y"
        Me.FP_Y.Size = New System.Drawing.Size(24, 13)
        Me.FP_Y.TabIndex = 40
        Me.FP_Y.Text = "y ="
        '
        'FP_MASY
        '
        Me.FP_MASY.AutoSize = True
        Me.FP_MASY.Enabled = False
        Me.FP_MASY.Location = New System.Drawing.Point(99, 135)
        Me.FP_MASY.Name = "FP_MASY"
        Me.FP_MASY.Size = New System.Drawing.Size(13, 13)
        Me.FP_MASY.TabIndex = 41
        Me.FP_MASY.Text = "+"
        '
        'FP_tZ
        '
        Me.FP_tZ.AutoSize = True
        Me.FP_tZ.Enabled = False
        Me.FP_tZ.Location = New System.Drawing.Point(157, 159)
        Me.FP_tZ.Name = "FP_tZ"
        Me.FP_tZ.Size = New System.Drawing.Size(10, 13)
        Me.FP_tZ.TabIndex = 42
        Me.FP_tZ.Text = "t"
        '
        'FP_VdZ
        '
        Me.FP_VdZ.Enabled = False
        Me.FP_VdZ.Location = New System.Drawing.Point(114, 156)
        Me.FP_VdZ.Name = "FP_VdZ"
        Me.FP_VdZ.Size = New System.Drawing.Size(40, 20)
        Me.FP_VdZ.TabIndex = 12
        Me.FP_VdZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FP_PiZ
        '
        Me.FP_PiZ.Enabled = False
        Me.FP_PiZ.Location = New System.Drawing.Point(56, 156)
        Me.FP_PiZ.Name = "FP_PiZ"
        Me.FP_PiZ.Size = New System.Drawing.Size(40, 20)
        Me.FP_PiZ.TabIndex = 11
        Me.FP_PiZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FP_Z
        '
        Me.FP_Z.AutoSize = True
        Me.FP_Z.Enabled = False
        Me.FP_Z.Location = New System.Drawing.Point(30, 159)
        Me.FP_Z.Name = "FP_Z"
        Me.FP_Z.Size = New System.Drawing.Size(24, 13)
        Me.FP_Z.TabIndex = 45
        Me.FP_Z.Text = "z ="
        '
        'FP_MASZ
        '
        Me.FP_MASZ.AutoSize = True
        Me.FP_MASZ.Enabled = False
        Me.FP_MASZ.Location = New System.Drawing.Point(99, 159)
        Me.FP_MASZ.Name = "FP_MASZ"
        Me.FP_MASZ.Size = New System.Drawing.Size(13, 13)
        Me.FP_MASZ.TabIndex = 46
        Me.FP_MASZ.Text = "+"
        '
        'FP_tX
        '
        Me.FP_tX.AutoSize = True
        Me.FP_tX.Enabled = False
        Me.FP_tX.Location = New System.Drawing.Point(157, 111)
        Me.FP_tX.Name = "FP_tX"
        Me.FP_tX.Size = New System.Drawing.Size(10, 13)
        Me.FP_tX.TabIndex = 47
        Me.FP_tX.Text = "t"
        '
        'FP_VdX
        '
        Me.FP_VdX.Enabled = False
        Me.FP_VdX.Location = New System.Drawing.Point(114, 108)
        Me.FP_VdX.Name = "FP_VdX"
        Me.FP_VdX.Size = New System.Drawing.Size(40, 20)
        Me.FP_VdX.TabIndex = 8
        Me.FP_VdX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FP_PiX
        '
        Me.FP_PiX.Enabled = False
        Me.FP_PiX.Location = New System.Drawing.Point(56, 108)
        Me.FP_PiX.Name = "FP_PiX"
        Me.FP_PiX.Size = New System.Drawing.Size(40, 20)
        Me.FP_PiX.TabIndex = 7
        Me.FP_PiX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FP_X
        '
        Me.FP_X.AutoSize = True
        Me.FP_X.Enabled = False
        Me.FP_X.Location = New System.Drawing.Point(30, 111)
        Me.FP_X.Name = "FP_X"
        Me.FP_X.Size = New System.Drawing.Size(24, 13)
        Me.FP_X.TabIndex = 50
        Me.FP_X.Text = "x ="
        '
        'DeterminaFormasRestantes
        '
        Me.DeterminaFormasRestantes.Location = New System.Drawing.Point(262, 114)
        Me.DeterminaFormasRestantes.Name = "DeterminaFormasRestantes"
        Me.DeterminaFormasRestantes.Size = New System.Drawing.Size(120, 40)
        Me.DeterminaFormasRestantes.TabIndex = 23
        Me.DeterminaFormasRestantes.Text = "DETERMINAR"
        Me.DeterminaFormasRestantes.UseVisualStyleBackColor = True
        '
        'OpcionFormaSimetrica
        '
        Me.OpcionFormaSimetrica.AutoSize = True
        Me.OpcionFormaSimetrica.Location = New System.Drawing.Point(9, 184)
        Me.OpcionFormaSimetrica.Name = "OpcionFormaSimetrica"
        Me.OpcionFormaSimetrica.Size = New System.Drawing.Size(120, 17)
        Me.OpcionFormaSimetrica.TabIndex = 27
        Me.OpcionFormaSimetrica.Text = "FORMA SIMETRICA"
        Me.OpcionFormaSimetrica.UseVisualStyleBackColor = True
        '
        'OpcionFormaParametrica
        '
        Me.OpcionFormaParametrica.AutoSize = True
        Me.OpcionFormaParametrica.Location = New System.Drawing.Point(9, 88)
        Me.OpcionFormaParametrica.Name = "OpcionFormaParametrica"
        Me.OpcionFormaParametrica.Size = New System.Drawing.Size(135, 17)
        Me.OpcionFormaParametrica.TabIndex = 26
        Me.OpcionFormaParametrica.Text = "FORMA PARAMETRICA"
        Me.OpcionFormaParametrica.UseVisualStyleBackColor = True
        '
        'FV_VdZ
        '
        Me.FV_VdZ.Location = New System.Drawing.Point(344, 58)
        Me.FV_VdZ.Name = "FV_VdZ"
        Me.FV_VdZ.Size = New System.Drawing.Size(36, 20)
        Me.FV_VdZ.TabIndex = 6
        Me.FV_VdZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FV_VdY
        '
        Me.FV_VdY.Location = New System.Drawing.Point(296, 58)
        Me.FV_VdY.Name = "FV_VdY"
        Me.FV_VdY.Size = New System.Drawing.Size(36, 20)
        Me.FV_VdY.TabIndex = 5
        Me.FV_VdY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FV_VdX
        '
        Me.FV_VdX.Location = New System.Drawing.Point(248, 58)
        Me.FV_VdX.Name = "FV_VdX"
        Me.FV_VdX.Size = New System.Drawing.Size(36, 20)
        Me.FV_VdX.TabIndex = 4
        Me.FV_VdX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FV_Coma3
        '
        Me.FV_Coma3.AutoSize = True
        Me.FV_Coma3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FV_Coma3.Location = New System.Drawing.Point(285, 60)
        Me.FV_Coma3.Name = "FV_Coma3"
        Me.FV_Coma3.Size = New System.Drawing.Size(10, 16)
        Me.FV_Coma3.TabIndex = 57
        Me.FV_Coma3.Text = ","
        '
        'FV_Coma4
        '
        Me.FV_Coma4.AutoSize = True
        Me.FV_Coma4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FV_Coma4.Location = New System.Drawing.Point(333, 60)
        Me.FV_Coma4.Name = "FV_Coma4"
        Me.FV_Coma4.Size = New System.Drawing.Size(10, 16)
        Me.FV_Coma4.TabIndex = 58
        Me.FV_Coma4.Text = ","
        '
        'FV_CorcheteFinal
        '
        Me.FV_CorcheteFinal.AutoSize = True
        Me.FV_CorcheteFinal.Location = New System.Drawing.Point(381, 61)
        Me.FV_CorcheteFinal.Name = "FV_CorcheteFinal"
        Me.FV_CorcheteFinal.Size = New System.Drawing.Size(13, 13)
        Me.FV_CorcheteFinal.TabIndex = 59
        Me.FV_CorcheteFinal.Text = ">"
        '
        'FV_PiZ
        '
        Me.FV_PiZ.Location = New System.Drawing.Point(164, 58)
        Me.FV_PiZ.Name = "FV_PiZ"
        Me.FV_PiZ.Size = New System.Drawing.Size(36, 20)
        Me.FV_PiZ.TabIndex = 3
        Me.FV_PiZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FV_PiY
        '
        Me.FV_PiY.Location = New System.Drawing.Point(116, 58)
        Me.FV_PiY.Name = "FV_PiY"
        Me.FV_PiY.Size = New System.Drawing.Size(36, 20)
        Me.FV_PiY.TabIndex = 2
        Me.FV_PiY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FV_PiX
        '
        Me.FV_PiX.Location = New System.Drawing.Point(68, 58)
        Me.FV_PiX.Name = "FV_PiX"
        Me.FV_PiX.Size = New System.Drawing.Size(36, 20)
        Me.FV_PiX.TabIndex = 1
        Me.FV_PiX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FV_XYZ
        '
        Me.FV_XYZ.AutoSize = True
        Me.FV_XYZ.Location = New System.Drawing.Point(4, 61)
        Me.FV_XYZ.Name = "FV_XYZ"
        Me.FV_XYZ.Size = New System.Drawing.Size(62, 13)
        Me.FV_XYZ.TabIndex = 63
        Me.FV_XYZ.Text = "<x,y,z> = <"
        '
        'OpcionFormaVectorial
        '
        Me.OpcionFormaVectorial.AutoSize = True
        Me.OpcionFormaVectorial.Checked = True
        Me.OpcionFormaVectorial.Location = New System.Drawing.Point(9, 38)
        Me.OpcionFormaVectorial.Name = "OpcionFormaVectorial"
        Me.OpcionFormaVectorial.Size = New System.Drawing.Size(125, 17)
        Me.OpcionFormaVectorial.TabIndex = 25
        Me.OpcionFormaVectorial.TabStop = True
        Me.OpcionFormaVectorial.Text = "FORMA VECTORIAL"
        Me.OpcionFormaVectorial.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(140, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(250, 13)
        Me.Label11.TabIndex = 65
        Me.Label11.Text = "INDIQUE UNA FORMA Y DETERMINE LAS DEMAS"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(125, 16)
        Me.Label10.TabIndex = 66
        Me.Label10.Text = "GENERAR RECTA"
        '
        'FV_Coma1
        '
        Me.FV_Coma1.AutoSize = True
        Me.FV_Coma1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FV_Coma1.Location = New System.Drawing.Point(105, 60)
        Me.FV_Coma1.Name = "FV_Coma1"
        Me.FV_Coma1.Size = New System.Drawing.Size(10, 16)
        Me.FV_Coma1.TabIndex = 67
        Me.FV_Coma1.Text = ","
        '
        'FV_Coma2
        '
        Me.FV_Coma2.AutoSize = True
        Me.FV_Coma2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FV_Coma2.Location = New System.Drawing.Point(153, 60)
        Me.FV_Coma2.Name = "FV_Coma2"
        Me.FV_Coma2.Size = New System.Drawing.Size(10, 16)
        Me.FV_Coma2.TabIndex = 68
        Me.FV_Coma2.Text = ","
        '
        'FP_MASX
        '
        Me.FP_MASX.AutoSize = True
        Me.FP_MASX.Enabled = False
        Me.FP_MASX.Location = New System.Drawing.Point(99, 111)
        Me.FP_MASX.Name = "FP_MASX"
        Me.FP_MASX.Size = New System.Drawing.Size(13, 13)
        Me.FP_MASX.TabIndex = 69
        Me.FP_MASX.Text = "+"
        '
        'FS_LineaX
        '
        Me.FS_LineaX.AutoSize = True
        Me.FS_LineaX.Enabled = False
        Me.FS_LineaX.Location = New System.Drawing.Point(33, 248)
        Me.FS_LineaX.Name = "FS_LineaX"
        Me.FS_LineaX.Size = New System.Drawing.Size(67, 13)
        Me.FS_LineaX.TabIndex = 62
        Me.FS_LineaX.Text = "__________"
        '
        'FS_IgualXY
        '
        Me.FS_IgualXY.AutoSize = True
        Me.FS_IgualXY.Enabled = False
        Me.FS_IgualXY.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FS_IgualXY.Location = New System.Drawing.Point(108, 243)
        Me.FS_IgualXY.Name = "FS_IgualXY"
        Me.FS_IgualXY.Size = New System.Drawing.Size(18, 24)
        Me.FS_IgualXY.TabIndex = 61
        Me.FS_IgualXY.Text = "="
        '
        'FV_SignoSuma
        '
        Me.FV_SignoSuma.AutoSize = True
        Me.FV_SignoSuma.Location = New System.Drawing.Point(202, 61)
        Me.FV_SignoSuma.Name = "FV_SignoSuma"
        Me.FV_SignoSuma.Size = New System.Drawing.Size(40, 13)
        Me.FV_SignoSuma.TabIndex = 72
        Me.FV_SignoSuma.Text = "> + t <"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.AgregarR2)
        Me.TabPage4.Controls.Add(Me.GroupBox9)
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(429, 445)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "RECTA-2"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'AgregarR2
        '
        Me.AgregarR2.Enabled = False
        Me.AgregarR2.Location = New System.Drawing.Point(334, 407)
        Me.AgregarR2.Name = "AgregarR2"
        Me.AgregarR2.Size = New System.Drawing.Size(86, 35)
        Me.AgregarR2.TabIndex = 2
        Me.AgregarR2.Text = "AGREGAR LUGAR"
        Me.AgregarR2.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.NP_R2)
        Me.GroupBox9.Controls.Add(Me.Label43)
        Me.GroupBox9.Controls.Add(Me.Label44)
        Me.GroupBox9.Controls.Add(Me.Tfin_R2)
        Me.GroupBox9.Controls.Add(Me.Tini_R2)
        Me.GroupBox9.Controls.Add(Me.Label45)
        Me.GroupBox9.Controls.Add(Me.Label46)
        Me.GroupBox9.Controls.Add(Me.EtiquetaRecta2)
        Me.GroupBox9.Controls.Add(Me.Label47)
        Me.GroupBox9.Location = New System.Drawing.Point(9, 329)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(410, 72)
        Me.GroupBox9.TabIndex = 3
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "DATOS GRAFICO"
        '
        'NP_R2
        '
        Me.NP_R2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NP_R2.Location = New System.Drawing.Point(282, 40)
        Me.NP_R2.Name = "NP_R2"
        Me.NP_R2.Size = New System.Drawing.Size(40, 22)
        Me.NP_R2.TabIndex = 4
        Me.NP_R2.Text = "5"
        Me.NP_R2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(323, 42)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(71, 16)
        Me.Label43.TabIndex = 5
        Me.Label43.Text = "PUNTOS"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(264, 38)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(16, 24)
        Me.Label44.TabIndex = 6
        Me.Label44.Text = ","
        '
        'Tfin_R2
        '
        Me.Tfin_R2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tfin_R2.Location = New System.Drawing.Point(222, 38)
        Me.Tfin_R2.Name = "Tfin_R2"
        Me.Tfin_R2.Size = New System.Drawing.Size(40, 22)
        Me.Tfin_R2.TabIndex = 7
        Me.Tfin_R2.Text = "2"
        Me.Tfin_R2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tini_R2
        '
        Me.Tini_R2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tini_R2.Location = New System.Drawing.Point(126, 38)
        Me.Tini_R2.Name = "Tini_R2"
        Me.Tini_R2.Size = New System.Drawing.Size(40, 22)
        Me.Tini_R2.TabIndex = 8
        Me.Tini_R2.Text = "-2"
        Me.Tini_R2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(170, 34)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(51, 24)
        Me.Label45.TabIndex = 9
        Me.Label45.Text = "≤ t ≤"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(128, 16)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(182, 16)
        Me.Label46.TabIndex = 10
        Me.Label46.Text = "EVALUAR RECTA PARA:"
        '
        'EtiquetaRecta2
        '
        Me.EtiquetaRecta2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaRecta2.Location = New System.Drawing.Point(24, 37)
        Me.EtiquetaRecta2.Name = "EtiquetaRecta2"
        Me.EtiquetaRecta2.Size = New System.Drawing.Size(56, 22)
        Me.EtiquetaRecta2.TabIndex = 11
        Me.EtiquetaRecta2.Text = "L"
        Me.EtiquetaRecta2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(9, 16)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(88, 16)
        Me.Label47.TabIndex = 12
        Me.Label47.Text = "ETIQUETA:"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.R2_ElegirVDEcuacion)
        Me.GroupBox8.Controls.Add(Me.R2_ElegirPCEcuacion)
        Me.GroupBox8.Controls.Add(Me.R2_NombrePcB)
        Me.GroupBox8.Controls.Add(Me.R2_NombrePcA)
        Me.GroupBox8.Controls.Add(Me.R2_Parentesis2PcB)
        Me.GroupBox8.Controls.Add(Me.R2_PBZ)
        Me.GroupBox8.Controls.Add(Me.R2_ComaYZPcB)
        Me.GroupBox8.Controls.Add(Me.R2_PBY)
        Me.GroupBox8.Controls.Add(Me.R2_ComaXYPcB)
        Me.GroupBox8.Controls.Add(Me.R2_PBX)
        Me.GroupBox8.Controls.Add(Me.R2_Parentesis1PcB)
        Me.GroupBox8.Controls.Add(Me.R2_EtiquetaZPAB)
        Me.GroupBox8.Controls.Add(Me.R2_EtiquetaYPAB)
        Me.GroupBox8.Controls.Add(Me.R2_EtiquetaXPAB)
        Me.GroupBox8.Controls.Add(Me.R2_Parentesis2PcA)
        Me.GroupBox8.Controls.Add(Me.R2_PAZ)
        Me.GroupBox8.Controls.Add(Me.R2_ComaYZPcA)
        Me.GroupBox8.Controls.Add(Me.R2_PAY)
        Me.GroupBox8.Controls.Add(Me.R2_ComaXYPcA)
        Me.GroupBox8.Controls.Add(Me.R2_PAX)
        Me.GroupBox8.Controls.Add(Me.R2_Parentesis1PcA)
        Me.GroupBox8.Controls.Add(Me.R2_ElegirAoB)
        Me.GroupBox8.Controls.Add(Me.R2_EtiquetaVd)
        Me.GroupBox8.Controls.Add(Me.R2_EtiquetaPc)
        Me.GroupBox8.Controls.Add(Me.R2_Parentesis2Pc)
        Me.GroupBox8.Controls.Add(Me.R2_PcZ)
        Me.GroupBox8.Controls.Add(Me.R2_ComaYZPc)
        Me.GroupBox8.Controls.Add(Me.R2_PcY)
        Me.GroupBox8.Controls.Add(Me.R2_ComaXYPc)
        Me.GroupBox8.Controls.Add(Me.R2_PcX)
        Me.GroupBox8.Controls.Add(Me.R2_Parentesis1Pc)
        Me.GroupBox8.Controls.Add(Me.Label48)
        Me.GroupBox8.Controls.Add(Me.EcuacionVectorial)
        Me.GroupBox8.Controls.Add(Me.CalculaEcuacionR2)
        Me.GroupBox8.Controls.Add(Me.OpcionCalculaVectorialConAyB)
        Me.GroupBox8.Controls.Add(Me.OpcionCalculaVectorialConVdyPc)
        Me.GroupBox8.Controls.Add(Me.R2_EtiquetaZVdPc)
        Me.GroupBox8.Controls.Add(Me.R2_EtiquetaYVdPc)
        Me.GroupBox8.Controls.Add(Me.R2_EtiquetaXVdPc)
        Me.GroupBox8.Controls.Add(Me.R2_Corchete2Vd)
        Me.GroupBox8.Controls.Add(Me.R2_VdZ)
        Me.GroupBox8.Controls.Add(Me.R2_ComaYZVd)
        Me.GroupBox8.Controls.Add(Me.R2_VdY)
        Me.GroupBox8.Controls.Add(Me.R2_ComaXYVd)
        Me.GroupBox8.Controls.Add(Me.R2_VdX)
        Me.GroupBox8.Controls.Add(Me.R2_Corchete1Vd)
        Me.GroupBox8.Controls.Add(Me.R2_ElegirABoBA)
        Me.GroupBox8.Location = New System.Drawing.Point(8, 11)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(412, 317)
        Me.GroupBox8.TabIndex = 13
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "DATOS NUMERICOS"
        '
        'R2_ElegirVDEcuacion
        '
        Me.R2_ElegirVDEcuacion.AutoSize = True
        Me.R2_ElegirVDEcuacion.Enabled = False
        Me.R2_ElegirVDEcuacion.Location = New System.Drawing.Point(200, 237)
        Me.R2_ElegirVDEcuacion.Name = "R2_ElegirVDEcuacion"
        Me.R2_ElegirVDEcuacion.Size = New System.Drawing.Size(54, 13)
        Me.R2_ElegirVDEcuacion.TabIndex = 14
        Me.R2_ElegirVDEcuacion.Text = "VECTOR:"
        '
        'R2_ElegirPCEcuacion
        '
        Me.R2_ElegirPCEcuacion.AutoSize = True
        Me.R2_ElegirPCEcuacion.Enabled = False
        Me.R2_ElegirPCEcuacion.Location = New System.Drawing.Point(9, 237)
        Me.R2_ElegirPCEcuacion.Name = "R2_ElegirPCEcuacion"
        Me.R2_ElegirPCEcuacion.Size = New System.Drawing.Size(48, 13)
        Me.R2_ElegirPCEcuacion.TabIndex = 15
        Me.R2_ElegirPCEcuacion.Text = "PUNTO:"
        '
        'R2_NombrePcB
        '
        Me.R2_NombrePcB.Enabled = False
        Me.R2_NombrePcB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_NombrePcB.Location = New System.Drawing.Point(100, 192)
        Me.R2_NombrePcB.Name = "R2_NombrePcB"
        Me.R2_NombrePcB.Size = New System.Drawing.Size(27, 22)
        Me.R2_NombrePcB.TabIndex = 16
        Me.R2_NombrePcB.Text = "B"
        Me.R2_NombrePcB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2_NombrePcA
        '
        Me.R2_NombrePcA.Enabled = False
        Me.R2_NombrePcA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_NombrePcA.Location = New System.Drawing.Point(100, 166)
        Me.R2_NombrePcA.Name = "R2_NombrePcA"
        Me.R2_NombrePcA.Size = New System.Drawing.Size(27, 22)
        Me.R2_NombrePcA.TabIndex = 17
        Me.R2_NombrePcA.Text = "A"
        Me.R2_NombrePcA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2_Parentesis2PcB
        '
        Me.R2_Parentesis2PcB.AutoSize = True
        Me.R2_Parentesis2PcB.Enabled = False
        Me.R2_Parentesis2PcB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_Parentesis2PcB.Location = New System.Drawing.Point(362, 194)
        Me.R2_Parentesis2PcB.Name = "R2_Parentesis2PcB"
        Me.R2_Parentesis2PcB.Size = New System.Drawing.Size(16, 16)
        Me.R2_Parentesis2PcB.TabIndex = 18
        Me.R2_Parentesis2PcB.Text = ")"
        '
        'R2_PBZ
        '
        Me.R2_PBZ.Enabled = False
        Me.R2_PBZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_PBZ.Location = New System.Drawing.Point(305, 192)
        Me.R2_PBZ.Name = "R2_PBZ"
        Me.R2_PBZ.Size = New System.Drawing.Size(56, 22)
        Me.R2_PBZ.TabIndex = 19
        Me.R2_PBZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2_ComaYZPcB
        '
        Me.R2_ComaYZPcB.AutoSize = True
        Me.R2_ComaYZPcB.Enabled = False
        Me.R2_ComaYZPcB.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_ComaYZPcB.Location = New System.Drawing.Point(287, 190)
        Me.R2_ComaYZPcB.Name = "R2_ComaYZPcB"
        Me.R2_ComaYZPcB.Size = New System.Drawing.Size(16, 24)
        Me.R2_ComaYZPcB.TabIndex = 20
        Me.R2_ComaYZPcB.Text = ","
        '
        'R2_PBY
        '
        Me.R2_PBY.Enabled = False
        Me.R2_PBY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_PBY.Location = New System.Drawing.Point(230, 192)
        Me.R2_PBY.Name = "R2_PBY"
        Me.R2_PBY.Size = New System.Drawing.Size(56, 22)
        Me.R2_PBY.TabIndex = 21
        Me.R2_PBY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2_ComaXYPcB
        '
        Me.R2_ComaXYPcB.AutoSize = True
        Me.R2_ComaXYPcB.Enabled = False
        Me.R2_ComaXYPcB.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_ComaXYPcB.Location = New System.Drawing.Point(212, 190)
        Me.R2_ComaXYPcB.Name = "R2_ComaXYPcB"
        Me.R2_ComaXYPcB.Size = New System.Drawing.Size(16, 24)
        Me.R2_ComaXYPcB.TabIndex = 22
        Me.R2_ComaXYPcB.Text = ","
        '
        'R2_PBX
        '
        Me.R2_PBX.Enabled = False
        Me.R2_PBX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_PBX.Location = New System.Drawing.Point(155, 192)
        Me.R2_PBX.Name = "R2_PBX"
        Me.R2_PBX.Size = New System.Drawing.Size(56, 22)
        Me.R2_PBX.TabIndex = 23
        Me.R2_PBX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2_Parentesis1PcB
        '
        Me.R2_Parentesis1PcB.AutoSize = True
        Me.R2_Parentesis1PcB.Enabled = False
        Me.R2_Parentesis1PcB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_Parentesis1PcB.Location = New System.Drawing.Point(138, 194)
        Me.R2_Parentesis1PcB.Name = "R2_Parentesis1PcB"
        Me.R2_Parentesis1PcB.Size = New System.Drawing.Size(16, 16)
        Me.R2_Parentesis1PcB.TabIndex = 24
        Me.R2_Parentesis1PcB.Text = "("
        '
        'R2_EtiquetaZPAB
        '
        Me.R2_EtiquetaZPAB.AutoSize = True
        Me.R2_EtiquetaZPAB.Enabled = False
        Me.R2_EtiquetaZPAB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_EtiquetaZPAB.Location = New System.Drawing.Point(362, 149)
        Me.R2_EtiquetaZPAB.Name = "R2_EtiquetaZPAB"
        Me.R2_EtiquetaZPAB.Size = New System.Drawing.Size(17, 16)
        Me.R2_EtiquetaZPAB.TabIndex = 25
        Me.R2_EtiquetaZPAB.Text = "Z"
        '
        'R2_EtiquetaYPAB
        '
        Me.R2_EtiquetaYPAB.AutoSize = True
        Me.R2_EtiquetaYPAB.Enabled = False
        Me.R2_EtiquetaYPAB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_EtiquetaYPAB.Location = New System.Drawing.Point(270, 149)
        Me.R2_EtiquetaYPAB.Name = "R2_EtiquetaYPAB"
        Me.R2_EtiquetaYPAB.Size = New System.Drawing.Size(17, 16)
        Me.R2_EtiquetaYPAB.TabIndex = 26
        Me.R2_EtiquetaYPAB.Text = "Y"
        '
        'R2_EtiquetaXPAB
        '
        Me.R2_EtiquetaXPAB.AutoSize = True
        Me.R2_EtiquetaXPAB.Enabled = False
        Me.R2_EtiquetaXPAB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_EtiquetaXPAB.Location = New System.Drawing.Point(178, 149)
        Me.R2_EtiquetaXPAB.Name = "R2_EtiquetaXPAB"
        Me.R2_EtiquetaXPAB.Size = New System.Drawing.Size(17, 16)
        Me.R2_EtiquetaXPAB.TabIndex = 27
        Me.R2_EtiquetaXPAB.Text = "X"
        '
        'R2_Parentesis2PcA
        '
        Me.R2_Parentesis2PcA.AutoSize = True
        Me.R2_Parentesis2PcA.Enabled = False
        Me.R2_Parentesis2PcA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_Parentesis2PcA.Location = New System.Drawing.Point(362, 168)
        Me.R2_Parentesis2PcA.Name = "R2_Parentesis2PcA"
        Me.R2_Parentesis2PcA.Size = New System.Drawing.Size(16, 16)
        Me.R2_Parentesis2PcA.TabIndex = 28
        Me.R2_Parentesis2PcA.Text = ")"
        '
        'R2_PAZ
        '
        Me.R2_PAZ.Enabled = False
        Me.R2_PAZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_PAZ.Location = New System.Drawing.Point(305, 166)
        Me.R2_PAZ.Name = "R2_PAZ"
        Me.R2_PAZ.Size = New System.Drawing.Size(56, 22)
        Me.R2_PAZ.TabIndex = 29
        Me.R2_PAZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2_ComaYZPcA
        '
        Me.R2_ComaYZPcA.AutoSize = True
        Me.R2_ComaYZPcA.Enabled = False
        Me.R2_ComaYZPcA.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_ComaYZPcA.Location = New System.Drawing.Point(287, 164)
        Me.R2_ComaYZPcA.Name = "R2_ComaYZPcA"
        Me.R2_ComaYZPcA.Size = New System.Drawing.Size(16, 24)
        Me.R2_ComaYZPcA.TabIndex = 30
        Me.R2_ComaYZPcA.Text = ","
        '
        'R2_PAY
        '
        Me.R2_PAY.Enabled = False
        Me.R2_PAY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_PAY.Location = New System.Drawing.Point(230, 166)
        Me.R2_PAY.Name = "R2_PAY"
        Me.R2_PAY.Size = New System.Drawing.Size(56, 22)
        Me.R2_PAY.TabIndex = 31
        Me.R2_PAY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2_ComaXYPcA
        '
        Me.R2_ComaXYPcA.AutoSize = True
        Me.R2_ComaXYPcA.Enabled = False
        Me.R2_ComaXYPcA.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_ComaXYPcA.Location = New System.Drawing.Point(212, 164)
        Me.R2_ComaXYPcA.Name = "R2_ComaXYPcA"
        Me.R2_ComaXYPcA.Size = New System.Drawing.Size(16, 24)
        Me.R2_ComaXYPcA.TabIndex = 32
        Me.R2_ComaXYPcA.Text = ","
        '
        'R2_PAX
        '
        Me.R2_PAX.Enabled = False
        Me.R2_PAX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_PAX.Location = New System.Drawing.Point(155, 166)
        Me.R2_PAX.Name = "R2_PAX"
        Me.R2_PAX.Size = New System.Drawing.Size(56, 22)
        Me.R2_PAX.TabIndex = 33
        Me.R2_PAX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2_Parentesis1PcA
        '
        Me.R2_Parentesis1PcA.AutoSize = True
        Me.R2_Parentesis1PcA.Enabled = False
        Me.R2_Parentesis1PcA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_Parentesis1PcA.Location = New System.Drawing.Point(138, 168)
        Me.R2_Parentesis1PcA.Name = "R2_Parentesis1PcA"
        Me.R2_Parentesis1PcA.Size = New System.Drawing.Size(16, 16)
        Me.R2_Parentesis1PcA.TabIndex = 34
        Me.R2_Parentesis1PcA.Text = "("
        '
        'R2_ElegirAoB
        '
        Me.R2_ElegirAoB.Controls.Add(Me.R2_UsarB)
        Me.R2_ElegirAoB.Controls.Add(Me.R2_UsarA)
        Me.R2_ElegirAoB.Enabled = False
        Me.R2_ElegirAoB.Location = New System.Drawing.Point(60, 220)
        Me.R2_ElegirAoB.Name = "R2_ElegirAoB"
        Me.R2_ElegirAoB.Size = New System.Drawing.Size(120, 42)
        Me.R2_ElegirAoB.TabIndex = 35
        Me.R2_ElegirAoB.TabStop = False
        Me.R2_ElegirAoB.Text = ""
        '
        'R2_UsarB
        '
        Me.R2_UsarB.AutoSize = True
        Me.R2_UsarB.Enabled = False
        Me.R2_UsarB.Location = New System.Drawing.Point(62, 17)
        Me.R2_UsarB.Name = "R2_UsarB"
        Me.R2_UsarB.Size = New System.Drawing.Size(32, 17)
        Me.R2_UsarB.TabIndex = 36
        Me.R2_UsarB.Text = "B"
        Me.R2_UsarB.UseVisualStyleBackColor = True
        '
        'R2_UsarA
        '
        Me.R2_UsarA.AutoSize = True
        Me.R2_UsarA.Checked = True
        Me.R2_UsarA.Enabled = False
        Me.R2_UsarA.Location = New System.Drawing.Point(12, 17)
        Me.R2_UsarA.Name = "R2_UsarA"
        Me.R2_UsarA.Size = New System.Drawing.Size(32, 17)
        Me.R2_UsarA.TabIndex = 37
        Me.R2_UsarA.TabStop = True
        Me.R2_UsarA.Text = "A"
        Me.R2_UsarA.UseVisualStyleBackColor = True
        '
        'R2_EtiquetaVd
        '
        Me.R2_EtiquetaVd.AutoSize = True
        Me.R2_EtiquetaVd.Location = New System.Drawing.Point(20, 76)
        Me.R2_EtiquetaVd.Name = "R2_EtiquetaVd"
        Me.R2_EtiquetaVd.Size = New System.Drawing.Size(108, 13)
        Me.R2_EtiquetaVd.TabIndex = 38
        Me.R2_EtiquetaVd.Text = "VECTOR DIRECTOR:"
        '
        'R2_EtiquetaPc
        '
        Me.R2_EtiquetaPc.AutoSize = True
        Me.R2_EtiquetaPc.Location = New System.Drawing.Point(20, 104)
        Me.R2_EtiquetaPc.Name = "R2_EtiquetaPc"
        Me.R2_EtiquetaPc.Size = New System.Drawing.Size(103, 13)
        Me.R2_EtiquetaPc.TabIndex = 39
        Me.R2_EtiquetaPc.Text = "PUNTO CONOCIDO:"
        '
        'R2_Parentesis2Pc
        '
        Me.R2_Parentesis2Pc.AutoSize = True
        Me.R2_Parentesis2Pc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_Parentesis2Pc.Location = New System.Drawing.Point(362, 102)
        Me.R2_Parentesis2Pc.Name = "R2_Parentesis2Pc"
        Me.R2_Parentesis2Pc.Size = New System.Drawing.Size(16, 16)
        Me.R2_Parentesis2Pc.TabIndex = 40
        Me.R2_Parentesis2Pc.Text = ")"
        '
        'R2_PcZ
        '
        Me.R2_PcZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_PcZ.Location = New System.Drawing.Point(305, 100)
        Me.R2_PcZ.Name = "R2_PcZ"
        Me.R2_PcZ.Size = New System.Drawing.Size(56, 22)
        Me.R2_PcZ.TabIndex = 41
        Me.R2_PcZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2_ComaYZPc
        '
        Me.R2_ComaYZPc.AutoSize = True
        Me.R2_ComaYZPc.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_ComaYZPc.Location = New System.Drawing.Point(287, 98)
        Me.R2_ComaYZPc.Name = "R2_ComaYZPc"
        Me.R2_ComaYZPc.Size = New System.Drawing.Size(16, 24)
        Me.R2_ComaYZPc.TabIndex = 42
        Me.R2_ComaYZPc.Text = ","
        '
        'R2_PcY
        '
        Me.R2_PcY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_PcY.Location = New System.Drawing.Point(230, 100)
        Me.R2_PcY.Name = "R2_PcY"
        Me.R2_PcY.Size = New System.Drawing.Size(56, 22)
        Me.R2_PcY.TabIndex = 43
        Me.R2_PcY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2_ComaXYPc
        '
        Me.R2_ComaXYPc.AutoSize = True
        Me.R2_ComaXYPc.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_ComaXYPc.Location = New System.Drawing.Point(212, 98)
        Me.R2_ComaXYPc.Name = "R2_ComaXYPc"
        Me.R2_ComaXYPc.Size = New System.Drawing.Size(16, 24)
        Me.R2_ComaXYPc.TabIndex = 44
        Me.R2_ComaXYPc.Text = ","
        '
        'R2_PcX
        '
        Me.R2_PcX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_PcX.Location = New System.Drawing.Point(155, 100)
        Me.R2_PcX.Name = "R2_PcX"
        Me.R2_PcX.Size = New System.Drawing.Size(56, 22)
        Me.R2_PcX.TabIndex = 45
        Me.R2_PcX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2_Parentesis1Pc
        '
        Me.R2_Parentesis1Pc.AutoSize = True
        Me.R2_Parentesis1Pc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_Parentesis1Pc.Location = New System.Drawing.Point(138, 102)
        Me.R2_Parentesis1Pc.Name = "R2_Parentesis1Pc"
        Me.R2_Parentesis1Pc.Size = New System.Drawing.Size(16, 16)
        Me.R2_Parentesis1Pc.TabIndex = 46
        Me.R2_Parentesis1Pc.Text = "("
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(6, 16)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(330, 16)
        Me.Label48.TabIndex = 47
        Me.Label48.Text = "GENERAR ECUACION VECTORIAL DE LA RECTA"
        '
        'EcuacionVectorial
        '
        Me.EcuacionVectorial.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EcuacionVectorial.Location = New System.Drawing.Point(95, 271)
        Me.EcuacionVectorial.Name = "EcuacionVectorial"
        Me.EcuacionVectorial.Size = New System.Drawing.Size(305, 22)
        Me.EcuacionVectorial.TabIndex = 48
        Me.EcuacionVectorial.Text = ""
        Me.EcuacionVectorial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EcuacionVectorial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'CalculaEcuacionR2
        '
        Me.CalculaEcuacionR2.Location = New System.Drawing.Point(9, 270)
        Me.CalculaEcuacionR2.Name = "CalculaEcuacionR2"
        Me.CalculaEcuacionR2.Size = New System.Drawing.Size(76, 25)
        Me.CalculaEcuacionR2.TabIndex = 49
        Me.CalculaEcuacionR2.Text = "CALCULAR"
        Me.CalculaEcuacionR2.UseVisualStyleBackColor = True
        '
        'OpcionCalculaVectorialConAyB
        '
        Me.OpcionCalculaVectorialConAyB.AutoSize = True
        Me.OpcionCalculaVectorialConAyB.Location = New System.Drawing.Point(9, 128)
        Me.OpcionCalculaVectorialConAyB.Name = "OpcionCalculaVectorialConAyB"
        Me.OpcionCalculaVectorialConAyB.Size = New System.Drawing.Size(250, 17)
        Me.OpcionCalculaVectorialConAyB.TabIndex = 50
        Me.OpcionCalculaVectorialConAyB.Text = "CON DOS PUNTOS A Y B"
        Me.OpcionCalculaVectorialConAyB.UseVisualStyleBackColor = True
        '
        'OpcionCalculaVectorialConVdyPc
        '
        Me.OpcionCalculaVectorialConVdyPc.AutoSize = True
        Me.OpcionCalculaVectorialConVdyPc.Checked = True
        Me.OpcionCalculaVectorialConVdyPc.Location = New System.Drawing.Point(9, 36)
        Me.OpcionCalculaVectorialConVdyPc.Name = "OpcionCalculaVectorialConVdyPc"
        Me.OpcionCalculaVectorialConVdyPc.Size = New System.Drawing.Size(280, 17)
        Me.OpcionCalculaVectorialConVdyPc.TabIndex = 51
        Me.OpcionCalculaVectorialConVdyPc.TabStop = True
        Me.OpcionCalculaVectorialConVdyPc.Text = "CON VECTOR DIRECTOR Y PUNTO CONOCIDO"
        Me.OpcionCalculaVectorialConVdyPc.UseVisualStyleBackColor = True
        '
        'R2_EtiquetaZVdPc
        '
        Me.R2_EtiquetaZVdPc.AutoSize = True
        Me.R2_EtiquetaZVdPc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_EtiquetaZVdPc.Location = New System.Drawing.Point(362, 55)
        Me.R2_EtiquetaZVdPc.Name = "R2_EtiquetaZVdPc"
        Me.R2_EtiquetaZVdPc.Size = New System.Drawing.Size(17, 16)
        Me.R2_EtiquetaZVdPc.TabIndex = 52
        Me.R2_EtiquetaZVdPc.Text = "Z"
        '
        'R2_EtiquetaYVdPc
        '
        Me.R2_EtiquetaYVdPc.AutoSize = True
        Me.R2_EtiquetaYVdPc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_EtiquetaYVdPc.Location = New System.Drawing.Point(270, 55)
        Me.R2_EtiquetaYVdPc.Name = "R2_EtiquetaYVdPc"
        Me.R2_EtiquetaYVdPc.Size = New System.Drawing.Size(17, 16)
        Me.R2_EtiquetaYVdPc.TabIndex = 53
        Me.R2_EtiquetaYVdPc.Text = "Y"
        '
        'R2_EtiquetaXVdPc
        '
        Me.R2_EtiquetaXVdPc.AutoSize = True
        Me.R2_EtiquetaXVdPc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_EtiquetaXVdPc.Location = New System.Drawing.Point(178, 55)
        Me.R2_EtiquetaXVdPc.Name = "R2_EtiquetaXVdPc"
        Me.R2_EtiquetaXVdPc.Size = New System.Drawing.Size(17, 16)
        Me.R2_EtiquetaXVdPc.TabIndex = 54
        Me.R2_EtiquetaXVdPc.Text = "X"
        '
        'R2_Corchete2Vd
        '
        Me.R2_Corchete2Vd.AutoSize = True
        Me.R2_Corchete2Vd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_Corchete2Vd.Location = New System.Drawing.Point(362, 74)
        Me.R2_Corchete2Vd.Name = "R2_Corchete2Vd"
        Me.R2_Corchete2Vd.Size = New System.Drawing.Size(16, 16)
        Me.R2_Corchete2Vd.TabIndex = 55
        Me.R2_Corchete2Vd.Text = ">"
        '
        'R2_VdZ
        '
        Me.R2_VdZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_VdZ.Location = New System.Drawing.Point(305, 72)
        Me.R2_VdZ.Name = "R2_VdZ"
        Me.R2_VdZ.Size = New System.Drawing.Size(56, 22)
        Me.R2_VdZ.TabIndex = 56
        Me.R2_VdZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2_ComaYZVd
        '
        Me.R2_ComaYZVd.AutoSize = True
        Me.R2_ComaYZVd.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_ComaYZVd.Location = New System.Drawing.Point(287, 70)
        Me.R2_ComaYZVd.Name = "R2_ComaYZVd"
        Me.R2_ComaYZVd.Size = New System.Drawing.Size(16, 24)
        Me.R2_ComaYZVd.TabIndex = 57
        Me.R2_ComaYZVd.Text = ","
        '
        'R2_VdY
        '
        Me.R2_VdY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_VdY.Location = New System.Drawing.Point(230, 72)
        Me.R2_VdY.Name = "R2_VdY"
        Me.R2_VdY.Size = New System.Drawing.Size(56, 22)
        Me.R2_VdY.TabIndex = 58
        Me.R2_VdY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2_ComaXYVd
        '
        Me.R2_ComaXYVd.AutoSize = True
        Me.R2_ComaXYVd.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_ComaXYVd.Location = New System.Drawing.Point(212, 70)
        Me.R2_ComaXYVd.Name = "R2_ComaXYVd"
        Me.R2_ComaXYVd.Size = New System.Drawing.Size(16, 24)
        Me.R2_ComaXYVd.TabIndex = 59
        Me.R2_ComaXYVd.Text = ","
        '
        'R2_VdX
        '
        Me.R2_VdX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_VdX.Location = New System.Drawing.Point(155, 72)
        Me.R2_VdX.Name = "R2_VdX"
        Me.R2_VdX.Size = New System.Drawing.Size(56, 22)
        Me.R2_VdX.TabIndex = 60
        Me.R2_VdX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2_Corchete1Vd
        '
        Me.R2_Corchete1Vd.AutoSize = True
        Me.R2_Corchete1Vd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R2_Corchete1Vd.Location = New System.Drawing.Point(138, 74)
        Me.R2_Corchete1Vd.Name = "R2_Corchete1Vd"
        Me.R2_Corchete1Vd.Size = New System.Drawing.Size(16, 16)
        Me.R2_Corchete1Vd.TabIndex = 61
        Me.R2_Corchete1Vd.Text = "<"
        '
        'R2_ElegirABoBA
        '
        Me.R2_ElegirABoBA.Controls.Add(Me.R2_UsarBA)
        Me.R2_ElegirABoBA.Controls.Add(Me.R2_UsarAB)
        Me.R2_ElegirABoBA.Enabled = False
        Me.R2_ElegirABoBA.Location = New System.Drawing.Point(260, 220)
        Me.R2_ElegirABoBA.Name = "R2_ElegirABoBA"
        Me.R2_ElegirABoBA.Size = New System.Drawing.Size(130, 42)
        Me.R2_ElegirABoBA.TabIndex = 62
        Me.R2_ElegirABoBA.TabStop = False
        Me.R2_ElegirABoBA.Text = ""
        '
        'R2_UsarBA
        '
        Me.R2_UsarBA.AutoSize = True
        Me.R2_UsarBA.Enabled = False
        Me.R2_UsarBA.Location = New System.Drawing.Point(70, 17)
        Me.R2_UsarBA.Name = "R2_UsarBA"
        Me.R2_UsarBA.Size = New System.Drawing.Size(40, 17)
        Me.R2_UsarBA.TabIndex = 63
        Me.R2_UsarBA.Text = "BA"
        Me.R2_UsarBA.UseVisualStyleBackColor = True
        '
        'R2_UsarAB
        '
        Me.R2_UsarAB.AutoSize = True
        Me.R2_UsarAB.Checked = True
        Me.R2_UsarAB.Enabled = False
        Me.R2_UsarAB.Location = New System.Drawing.Point(12, 17)
        Me.R2_UsarAB.Name = "R2_UsarAB"
        Me.R2_UsarAB.Size = New System.Drawing.Size(40, 17)
        Me.R2_UsarAB.TabIndex = 64
        Me.R2_UsarAB.TabStop = True
        Me.R2_UsarAB.Text = "AB"
        Me.R2_UsarAB.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox10)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(429, 445)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "RECTA-3"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.EtiquetaPuntoR3)
        Me.GroupBox10.Controls.Add(Me.Label96)
        Me.GroupBox10.Controls.Add(Me.PAZ_R3)
        Me.GroupBox10.Controls.Add(Me.Label97)
        Me.GroupBox10.Controls.Add(Me.PAY_R3)
        Me.GroupBox10.Controls.Add(Me.Label98)
        Me.GroupBox10.Controls.Add(Me.PAX_R3)
        Me.GroupBox10.Controls.Add(Me.Label99)
        Me.GroupBox10.Controls.Add(Me.AgregaLugaresR3)
        Me.GroupBox10.Controls.Add(Me.Label83)
        Me.GroupBox10.Controls.Add(Me.DisPL)
        Me.GroupBox10.Controls.Add(Me.Label91)
        Me.GroupBox10.Controls.Add(Me.EtiquetaRectaR3)
        Me.GroupBox10.Controls.Add(Me.VdZ_R3)
        Me.GroupBox10.Controls.Add(Me.VdY_R3)
        Me.GroupBox10.Controls.Add(Me.VdX_R3)
        Me.GroupBox10.Controls.Add(Me.Label100)
        Me.GroupBox10.Controls.Add(Me.Label101)
        Me.GroupBox10.Controls.Add(Me.Label102)
        Me.GroupBox10.Controls.Add(Me.PcZ_R3)
        Me.GroupBox10.Controls.Add(Me.PcY_R3)
        Me.GroupBox10.Controls.Add(Me.PcX_R3)
        Me.GroupBox10.Controls.Add(Me.Label103)
        Me.GroupBox10.Controls.Add(Me.Label104)
        Me.GroupBox10.Controls.Add(Me.Label105)
        Me.GroupBox10.Controls.Add(Me.Label106)
        Me.GroupBox10.Controls.Add(Me.Label107)
        Me.GroupBox10.Controls.Add(Me.CalculaDistPL)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(417, 420)
        Me.GroupBox10.TabIndex = 0
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "DATOS NUMERICOS"
        '
        'EtiquetaPuntoR3
        '
        Me.EtiquetaPuntoR3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaPuntoR3.Location = New System.Drawing.Point(9, 55)
        Me.EtiquetaPuntoR3.Name = "EtiquetaPuntoR3"
        Me.EtiquetaPuntoR3.Size = New System.Drawing.Size(27, 22)
        Me.EtiquetaPuntoR3.TabIndex = 1
        Me.EtiquetaPuntoR3.Text = "P"
        Me.EtiquetaPuntoR3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(272, 57)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(13, 16)
        Me.Label96.TabIndex = 2
        Me.Label96.Text = ")"
        '
        'PAZ_R3
        '
        Me.PAZ_R3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PAZ_R3.Location = New System.Drawing.Point(214, 55)
        Me.PAZ_R3.Name = "PAZ_R3"
        Me.PAZ_R3.Size = New System.Drawing.Size(56, 22)
        Me.PAZ_R3.TabIndex = 3
        Me.PAZ_R3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(196, 52)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(16, 24)
        Me.Label97.TabIndex = 4
        Me.Label97.Text = ","
        '
        'PAY_R3
        '
        Me.PAY_R3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PAY_R3.Location = New System.Drawing.Point(138, 55)
        Me.PAY_R3.Name = "PAY_R3"
        Me.PAY_R3.Size = New System.Drawing.Size(56, 22)
        Me.PAY_R3.TabIndex = 5
        Me.PAY_R3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(120, 52)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(16, 24)
        Me.Label98.TabIndex = 6
        Me.Label98.Text = ","
        '
        'PAX_R3
        '
        Me.PAX_R3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PAX_R3.Location = New System.Drawing.Point(62, 55)
        Me.PAX_R3.Name = "PAX_R3"
        Me.PAX_R3.Size = New System.Drawing.Size(56, 22)
        Me.PAX_R3.TabIndex = 7
        Me.PAX_R3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(45, 57)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(13, 16)
        Me.Label99.TabIndex = 8
        Me.Label99.Text = "("
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.Label194.Location = New System.Drawing.Point(208, 113)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(14, 13)
        Me.Label194.TabIndex = 61
        Me.Label194.Text = "C"
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Location = New System.Drawing.Point(113, 112)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(14, 13)
        Me.Label195.TabIndex = 62
        Me.Label195.Text = "B"
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Location = New System.Drawing.Point(25, 112)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(14, 13)
        Me.Label196.TabIndex = 63
        Me.Label196.Text = "A"
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.Location = New System.Drawing.Point(343, 89)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(39, 24)
        Me.Label197.TabIndex = 64
        Me.Label197.Text = "= 0"
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.Location = New System.Drawing.Point(247, 87)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(38, 24)
        Me.Label198.TabIndex = 65
        Me.Label198.Text = "z +"
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.Location = New System.Drawing.Point(57, 87)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(39, 24)
        Me.Label199.TabIndex = 66
        Me.Label199.Text = "x +"
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.Location = New System.Drawing.Point(150, 88)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(38, 24)
        Me.Label200.TabIndex = 67
        Me.Label200.Text = "y +"
        '
        'D_P3
        '
        Me.D_P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_P3.Location = New System.Drawing.Point(291, 89)
        Me.D_P3.Name = "D_P3"
        Me.D_P3.Size = New System.Drawing.Size(40, 22)
        Me.D_P3.TabIndex = 4
        Me.D_P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C_P3
        '
        Me.C_P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C_P3.Location = New System.Drawing.Point(196, 89)
        Me.C_P3.Name = "C_P3"
        Me.C_P3.Size = New System.Drawing.Size(40, 22)
        Me.C_P3.TabIndex = 3
        Me.C_P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_P3
        '
        Me.B_P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_P3.Location = New System.Drawing.Point(100, 87)
        Me.B_P3.Name = "B_P3"
        Me.B_P3.Size = New System.Drawing.Size(40, 22)
        Me.B_P3.TabIndex = 2
        Me.B_P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_P3
        '
        Me.A_P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_P3.Location = New System.Drawing.Point(11, 88)
        Me.A_P3.Name = "A_P3"
        Me.A_P3.Size = New System.Drawing.Size(40, 22)
        Me.A_P3.TabIndex = 1
        Me.A_P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Location = New System.Drawing.Point(11, 141)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(46, 13)
        Me.Label201.TabIndex = 72
        Me.Label201.Text = "RECTA:"
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Location = New System.Drawing.Point(11, 62)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(46, 13)
        Me.Label202.TabIndex = 73
        Me.Label202.Text = "PLANO:"
        '
        'EtiquetaPI_P3
        '
        Me.EtiquetaPI_P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaPI_P3.Location = New System.Drawing.Point(9, 274)
        Me.EtiquetaPI_P3.Name = "EtiquetaPI_P3"
        Me.EtiquetaPI_P3.Size = New System.Drawing.Size(35, 22)
        Me.EtiquetaPI_P3.TabIndex = 74
        Me.EtiquetaPI_P3.Text = "PI"
        Me.EtiquetaPI_P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.Location = New System.Drawing.Point(278, 276)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(13, 16)
        Me.Label203.TabIndex = 75
        Me.Label203.Text = ")"
        '
        'ZPI_P3
        '
        Me.ZPI_P3.Enabled = False
        Me.ZPI_P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZPI_P3.Location = New System.Drawing.Point(220, 274)
        Me.ZPI_P3.Name = "ZPI_P3"
        Me.ZPI_P3.Size = New System.Drawing.Size(56, 22)
        Me.ZPI_P3.TabIndex = 76
        Me.ZPI_P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.Location = New System.Drawing.Point(202, 271)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(16, 24)
        Me.Label204.TabIndex = 77
        Me.Label204.Text = ","
        '
        'YPI_P3
        '
        Me.YPI_P3.Enabled = False
        Me.YPI_P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YPI_P3.Location = New System.Drawing.Point(144, 274)
        Me.YPI_P3.Name = "YPI_P3"
        Me.YPI_P3.Size = New System.Drawing.Size(56, 22)
        Me.YPI_P3.TabIndex = 78
        Me.YPI_P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.Location = New System.Drawing.Point(126, 271)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(16, 24)
        Me.Label205.TabIndex = 79
        Me.Label205.Text = ","
        '
        'XPI_P3
        '
        Me.XPI_P3.Enabled = False
        Me.XPI_P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XPI_P3.Location = New System.Drawing.Point(68, 274)
        Me.XPI_P3.Name = "XPI_P3"
        Me.XPI_P3.Size = New System.Drawing.Size(56, 22)
        Me.XPI_P3.TabIndex = 80
        Me.XPI_P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.Location = New System.Drawing.Point(50, 276)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(13, 16)
        Me.Label206.TabIndex = 81
        Me.Label206.Text = "("
        '
        'CalculaInterseccionRectaPlano
        '
        Me.CalculaInterseccionRectaPlano.Location = New System.Drawing.Point(9, 219)
        Me.CalculaInterseccionRectaPlano.Name = "CalculaInterseccionRectaPlano"
        Me.CalculaInterseccionRectaPlano.Size = New System.Drawing.Size(76, 25)
        Me.CalculaInterseccionRectaPlano.TabIndex = 82
        Me.CalculaInterseccionRectaPlano.Text = "CALCULAR"
        Me.CalculaInterseccionRectaPlano.UseVisualStyleBackColor = True
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.Location = New System.Drawing.Point(5, 16)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(330, 16)
        Me.Label207.TabIndex = 83
        Me.Label207.Text = "INTERSECCION DE UNA RECTA Y UN PLANO"
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Location = New System.Drawing.Point(9, 256)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(143, 13)
        Me.Label208.TabIndex = 84
        Me.Label208.Text = "PUNTO DE INTERSECCION:"
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.GroupBox23)
        Me.TabPage11.Controls.Add(Me.GroupBox21)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(429, 445)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "PLANO-4"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.AgregarLugares_P4)
        Me.GroupBox23.Controls.Add(Me.OpcionUtilizarYZ_P4)
        Me.GroupBox23.Controls.Add(Me.OpcionUtilizarXZ_P4)
        Me.GroupBox23.Controls.Add(Me.OpcionUtilizarXY_P4)
        Me.GroupBox23.Controls.Add(Me.Zfin_P4)
        Me.GroupBox23.Controls.Add(Me.Zini_P4)
        Me.GroupBox23.Controls.Add(Me.Label253)
        Me.GroupBox23.Controls.Add(Me.Yfin_P4)
        Me.GroupBox23.Controls.Add(Me.Yini_P4)
        Me.GroupBox23.Controls.Add(Me.Label254)
        Me.GroupBox23.Controls.Add(Me.NPuntos_P4)
        Me.GroupBox23.Controls.Add(Me.Label255)
        Me.GroupBox23.Controls.Add(Me.Xfin_P4)
        Me.GroupBox23.Controls.Add(Me.Xini_P4)
        Me.GroupBox23.Controls.Add(Me.Label256)
        Me.GroupBox23.Controls.Add(Me.Label257)
        Me.GroupBox23.Location = New System.Drawing.Point(3, 316)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(423, 129)
        Me.GroupBox23.TabIndex = 2
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "DATOS GRAFICO"
        '
        'AgregarLugares_P4
        '
        Me.AgregarLugares_P4.Enabled = False
        Me.AgregarLugares_P4.Location = New System.Drawing.Point(331, 47)
        Me.AgregarLugares_P4.Name = "AgregarLugares_P4"
        Me.AgregarLugares_P4.Size = New System.Drawing.Size(77, 37)
        Me.AgregarLugares_P4.TabIndex = 3
        Me.AgregarLugares_P4.Text = "AGREGAR LUGAR"
        Me.AgregarLugares_P4.UseVisualStyleBackColor = True
        '
        'OpcionUtilizarYZ_P4
        '
        Me.OpcionUtilizarYZ_P4.AutoSize = True
        Me.OpcionUtilizarYZ_P4.Location = New System.Drawing.Point(11, 90)
        Me.OpcionUtilizarYZ_P4.Name = "OpcionUtilizarYZ_P4"
        Me.OpcionUtilizarYZ_P4.Size = New System.Drawing.Size(136, 17)
        Me.OpcionUtilizarYZ_P4.TabIndex = 4
        Me.OpcionUtilizarYZ_P4.Text = "USAR INTERVALO YZ"
        Me.OpcionUtilizarYZ_P4.UseVisualStyleBackColor = True
        '
        'OpcionUtilizarXZ_P4
        '
        Me.OpcionUtilizarXZ_P4.AutoSize = True
        Me.OpcionUtilizarXZ_P4.Location = New System.Drawing.Point(11, 67)
        Me.OpcionUtilizarXZ_P4.Name = "OpcionUtilizarXZ_P4"
        Me.OpcionUtilizarXZ_P4.Size = New System.Drawing.Size(136, 17)
        Me.OpcionUtilizarXZ_P4.TabIndex = 5
        Me.OpcionUtilizarXZ_P4.Text = "USAR INTERVALO XZ"
        Me.OpcionUtilizarXZ_P4.UseVisualStyleBackColor = True
        '
        'OpcionUtilizarXY_P4
        '
        Me.OpcionUtilizarXY_P4.AutoSize = True
        Me.OpcionUtilizarXY_P4.Checked = True
        Me.OpcionUtilizarXY_P4.Location = New System.Drawing.Point(11, 43)
        Me.OpcionUtilizarXY_P4.Name = "OpcionUtilizarXY_P4"
        Me.OpcionUtilizarXY_P4.Size = New System.Drawing.Size(136, 17)
        Me.OpcionUtilizarXY_P4.TabIndex = 6
        Me.OpcionUtilizarXY_P4.TabStop = True
        Me.OpcionUtilizarXY_P4.Text = "USAR INTERVALO XY"
        Me.OpcionUtilizarXY_P4.UseVisualStyleBackColor = True
        '
        'Zfin_P4
        '
        Me.Zfin_P4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zfin_P4.Location = New System.Drawing.Point(267, 64)
        Me.Zfin_P4.Name = "Zfin_P4"
        Me.Zfin_P4.Size = New System.Drawing.Size(40, 22)
        Me.Zfin_P4.TabIndex = 7
        Me.Zfin_P4.Text = "2"
        Me.Zfin_P4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Zini_P4
        '
        Me.Zini_P4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zini_P4.Location = New System.Drawing.Point(171, 64)
        Me.Zini_P4.Name = "Zini_P4"
        Me.Zini_P4.Size = New System.Drawing.Size(40, 22)
        Me.Zini_P4.TabIndex = 8
        Me.Zini_P4.Text = "-2"
        Me.Zini_P4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.Location = New System.Drawing.Point(213, 65)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(52, 20)
        Me.Label253.TabIndex = 9
        Me.Label253.Text = "≤ z ≤"
        '
        'Yfin_P4
        '
        Me.Yfin_P4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Yfin_P4.Location = New System.Drawing.Point(267, 40)
        Me.Yfin_P4.Name = "Yfin_P4"
        Me.Yfin_P4.Size = New System.Drawing.Size(40, 22)
        Me.Yfin_P4.TabIndex = 10
        Me.Yfin_P4.Text = "2"
        Me.Yfin_P4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Yini_P4
        '
        Me.Yini_P4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Yini_P4.Location = New System.Drawing.Point(171, 40)
        Me.Yini_P4.Name = "Yini_P4"
        Me.Yini_P4.Size = New System.Drawing.Size(40, 22)
        Me.Yini_P4.TabIndex = 11
        Me.Yini_P4.Text = "-2"
        Me.Yini_P4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.Location = New System.Drawing.Point(213, 41)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(52, 20)
        Me.Label254.TabIndex = 12
        Me.Label254.Text = "≤ y ≤"
        '
        'NPuntos_P4
        '
        Me.NPuntos_P4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NPuntos_P4.Location = New System.Drawing.Point(171, 95)
        Me.NPuntos_P4.Name = "NPuntos_P4"
        Me.NPuntos_P4.Size = New System.Drawing.Size(40, 22)
        Me.NPuntos_P4.TabIndex = 13
        Me.NPuntos_P4.Text = "5"
        Me.NPuntos_P4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label255
        '
        Me.Label255.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.Location = New System.Drawing.Point(213, 92)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(108, 32)
        Me.Label255.TabIndex = 14
        Me.Label255.Text = "PUNTOS POR INTERVALO"
        '
        'Xfin_P4
        '
        Me.Xfin_P4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Xfin_P4.Location = New System.Drawing.Point(267, 16)
        Me.Xfin_P4.Name = "Xfin_P4"
        Me.Xfin_P4.Size = New System.Drawing.Size(40, 22)
        Me.Xfin_P4.TabIndex = 15
        Me.Xfin_P4.Text = "2"
        Me.Xfin_P4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Xini_P4
        '
        Me.Xini_P4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Xini_P4.Location = New System.Drawing.Point(171, 16)
        Me.Xini_P4.Name = "Xini_P4"
        Me.Xini_P4.Size = New System.Drawing.Size(40, 22)
        Me.Xini_P4.TabIndex = 16
        Me.Xini_P4.Text = "-2"
        Me.Xini_P4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.Location = New System.Drawing.Point(213, 17)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(52, 20)
        Me.Label256.TabIndex = 17
        Me.Label256.Text = "≤ x ≤"
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.Location = New System.Drawing.Point(6, 19)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(161, 16)
        Me.Label257.TabIndex = 18
        Me.Label257.Text = "EVALUAR PLANO EN:"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.OpcionTomarXt)
        Me.GroupBox21.Controls.Add(Me.OpcionTomarYt)
        Me.GroupBox21.Controls.Add(Me.OpcionTomarZt)
        Me.GroupBox21.Controls.Add(Me.Label247)
        Me.GroupBox21.Controls.Add(Me.EtiquetaPlano2_P4)
        Me.GroupBox21.Controls.Add(Me.Label248)
        Me.GroupBox21.Controls.Add(Me.Label249)
        Me.GroupBox21.Controls.Add(Me.Label250)
        Me.GroupBox21.Controls.Add(Me.Label258)
        Me.GroupBox21.Controls.Add(Me.Label259)
        Me.GroupBox21.Controls.Add(Me.Label260)
        Me.GroupBox21.Controls.Add(Me.Label261)
        Me.GroupBox21.Controls.Add(Me.D2_P4)
        Me.GroupBox21.Controls.Add(Me.C2_P4)
        Me.GroupBox21.Controls.Add(Me.B2_P4)
        Me.GroupBox21.Controls.Add(Me.A2_P4)
        Me.GroupBox21.Controls.Add(Me.Label262)
        Me.GroupBox21.Controls.Add(Me.Comentarios_P4)
        Me.GroupBox21.Controls.Add(Me.EtiquetaRecta_P4)
        Me.GroupBox21.Controls.Add(Me.VdZ_P4)
        Me.GroupBox21.Controls.Add(Me.VdY_P4)
        Me.GroupBox21.Controls.Add(Me.VdX_P4)
        Me.GroupBox21.Controls.Add(Me.Label230)
        Me.GroupBox21.Controls.Add(Me.Label231)
        Me.GroupBox21.Controls.Add(Me.Label232)
        Me.GroupBox21.Controls.Add(Me.PcZ_P4)
        Me.GroupBox21.Controls.Add(Me.PcY_P4)
        Me.GroupBox21.Controls.Add(Me.PcX_P4)
        Me.GroupBox21.Controls.Add(Me.Label233)
        Me.GroupBox21.Controls.Add(Me.Label234)
        Me.GroupBox21.Controls.Add(Me.Label235)
        Me.GroupBox21.Controls.Add(Me.Label236)
        Me.GroupBox21.Controls.Add(Me.Label237)
        Me.GroupBox21.Controls.Add(Me.EtiquetaPlano1_P4)
        Me.GroupBox21.Controls.Add(Me.Label238)
        Me.GroupBox21.Controls.Add(Me.Label239)
        Me.GroupBox21.Controls.Add(Me.Label240)
        Me.GroupBox21.Controls.Add(Me.Label241)
        Me.GroupBox21.Controls.Add(Me.Label242)
        Me.GroupBox21.Controls.Add(Me.Label243)
        Me.GroupBox21.Controls.Add(Me.Label244)
        Me.GroupBox21.Controls.Add(Me.D1_P4)
        Me.GroupBox21.Controls.Add(Me.C1_P4)
        Me.GroupBox21.Controls.Add(Me.B1_P4)
        Me.GroupBox21.Controls.Add(Me.A1_P4)
        Me.GroupBox21.Controls.Add(Me.Label245)
        Me.GroupBox21.Controls.Add(Me.Label246)
        Me.GroupBox21.Controls.Add(Me.CalculaRectaInterseccionPlanos)
        Me.GroupBox21.Controls.Add(Me.Label251)
        Me.GroupBox21.Controls.Add(Me.Label252)
        Me.GroupBox21.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(423, 311)
        Me.GroupBox21.TabIndex = 19
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "DATOS NUMERICOS"
        '
        'OpcionTomarXt
        '
        Me.OpcionTomarXt.AutoSize = True
        Me.OpcionTomarXt.Location = New System.Drawing.Point(12, 170)
        Me.OpcionTomarXt.Name = "OpcionTomarXt"
        Me.OpcionTomarXt.Size = New System.Drawing.Size(100, 17)
        Me.OpcionTomarXt.TabIndex = 20
        Me.OpcionTomarXt.Text = "TOMAR x = t"
        Me.OpcionTomarXt.UseVisualStyleBackColor = True
        '
        'OpcionTomarYt
        '
        Me.OpcionTomarYt.AutoSize = True
        Me.OpcionTomarYt.Location = New System.Drawing.Point(130, 170)
        Me.OpcionTomarYt.Name = "OpcionTomarYt"
        Me.OpcionTomarYt.Size = New System.Drawing.Size(100, 17)
        Me.OpcionTomarYt.TabIndex = 21
        Me.OpcionTomarYt.Text = "TOMAR y = t"
        Me.OpcionTomarYt.UseVisualStyleBackColor = True
        '
        'OpcionTomarZt
        '
        Me.OpcionTomarZt.AutoSize = True
        Me.OpcionTomarZt.Checked = True
        Me.OpcionTomarZt.Location = New System.Drawing.Point(248, 170)
        Me.OpcionTomarZt.Name = "OpcionTomarZt"
        Me.OpcionTomarZt.Size = New System.Drawing.Size(100, 17)
        Me.OpcionTomarZt.TabIndex = 22
        Me.OpcionTomarZt.TabStop = True
        Me.OpcionTomarZt.Text = "TOMAR z = t"
        Me.OpcionTomarZt.UseVisualStyleBackColor = True
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Location = New System.Drawing.Point(12, 108)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(46, 13)
        Me.Label247.TabIndex = 23
        Me.Label247.Text = "PLANO:"
        '
        'EtiquetaPlano2_P4
        '
        Me.EtiquetaPlano2_P4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaPlano2_P4.Location = New System.Drawing.Point(58, 102)
        Me.EtiquetaPlano2_P4.Name = "EtiquetaPlano2_P4"
        Me.EtiquetaPlano2_P4.Size = New System.Drawing.Size(39, 22)
        Me.EtiquetaPlano2_P4.TabIndex = 24
        Me.EtiquetaPlano2_P4.Text = "PL2"
        Me.EtiquetaPlano2_P4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Location = New System.Drawing.Point(305, 153)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(15, 13)
        Me.Label248.TabIndex = 25
        Me.Label248.Text = "D"
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Location = New System.Drawing.Point(209, 153)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(14, 13)
        Me.Label249.TabIndex = 26
        Me.Label249.Text = "C"
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.Location = New System.Drawing.Point(114, 152)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(14, 13)
        Me.Label250.TabIndex = 27
        Me.Label250.Text = "B"
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.Location = New System.Drawing.Point(26, 152)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(14, 13)
        Me.Label258.TabIndex = 28
        Me.Label258.Text = "A"
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label259.Location = New System.Drawing.Point(344, 129)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(39, 24)
        Me.Label259.TabIndex = 29
        Me.Label259.Text = "= 0"
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label260.Location = New System.Drawing.Point(248, 128)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(38, 24)
        Me.Label260.TabIndex = 30
        Me.Label260.Text = "z +"
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.Location = New System.Drawing.Point(58, 128)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(39, 24)
        Me.Label261.TabIndex = 31
        Me.Label261.Text = "x +"
        '
        'D2_P4
        '
        Me.D2_P4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D2_P4.Location = New System.Drawing.Point(292, 130)
        Me.D2_P4.Name = "D2_P4"
        Me.D2_P4.Size = New System.Drawing.Size(40, 22)
        Me.D2_P4.TabIndex = 32
        Me.D2_P4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C2_P4
        '
        Me.C2_P4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2_P4.Location = New System.Drawing.Point(197, 130)
        Me.C2_P4.Name = "C2_P4"
        Me.C2_P4.Size = New System.Drawing.Size(40, 22)
        Me.C2_P4.TabIndex = 33
        Me.C2_P4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B2_P4
        '
        Me.B2_P4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2_P4.Location = New System.Drawing.Point(101, 128)
        Me.B2_P4.Name = "B2_P4"
        Me.B2_P4.Size = New System.Drawing.Size(40, 22)
        Me.B2_P4.TabIndex = 34
        Me.B2_P4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A2_P4
        '
        Me.A2_P4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A2_P4.Location = New System.Drawing.Point(12, 129)
        Me.A2_P4.Name = "A2_P4"
        Me.A2_P4.Size = New System.Drawing.Size(40, 22)
        Me.A2_P4.TabIndex = 35
        Me.A2_P4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label262.Location = New System.Drawing.Point(151, 129)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(38, 24)
        Me.Label262.TabIndex = 36
        Me.Label262.Text = "y +"
        '
        'Comentarios_P4
        '
        Me.Comentarios_P4.Location = New System.Drawing.Point(12, 262)
        Me.Comentarios_P4.Name = "Comentarios_P4"
        Me.Comentarios_P4.Size = New System.Drawing.Size(400, 40)
        Me.Comentarios_P4.TabIndex = 37
        Me.Comentarios_P4.Text = ""
        Me.Comentarios_P4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Comentarios_P4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'EtiquetaRecta_P4
        '
        Me.EtiquetaRecta_P4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaRecta_P4.Location = New System.Drawing.Point(152, 200)
        Me.EtiquetaRecta_P4.Name = "EtiquetaRecta_P4"
        Me.EtiquetaRecta_P4.Size = New System.Drawing.Size(27, 22)
        Me.EtiquetaRecta_P4.TabIndex = 38
        Me.EtiquetaRecta_P4.Text = "L"
        Me.EtiquetaRecta_P4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VdZ_P4
        '
        Me.VdZ_P4.Enabled = False
        Me.VdZ_P4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VdZ_P4.Location = New System.Drawing.Point(366, 232)
        Me.VdZ_P4.Name = "VdZ_P4"
        Me.VdZ_P4.Size = New System.Drawing.Size(40, 22)
        Me.VdZ_P4.TabIndex = 39
        Me.VdZ_P4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VdY_P4
        '
        Me.VdY_P4.Enabled = False
        Me.VdY_P4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VdY_P4.Location = New System.Drawing.Point(315, 232)
        Me.VdY_P4.Name = "VdY_P4"
        Me.VdY_P4.Size = New System.Drawing.Size(40, 22)
        Me.VdY_P4.TabIndex = 40
        Me.VdY_P4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VdX_P4
        '
        Me.VdX_P4.Enabled = False
        Me.VdX_P4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VdX_P4.Location = New System.Drawing.Point(264, 232)
        Me.VdX_P4.Name = "VdX_P4"
        Me.VdX_P4.Size = New System.Drawing.Size(40, 22)
        Me.VdX_P4.TabIndex = 41
        Me.VdX_P4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.Location = New System.Drawing.Point(304, 233)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(11, 24)
        Me.Label230.TabIndex = 42
        Me.Label230.Text = ","
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.Location = New System.Drawing.Point(355, 233)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(11, 24)
        Me.Label231.TabIndex = 43
        Me.Label231.Text = ","
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.Location = New System.Drawing.Point(406, 234)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(16, 16)
        Me.Label232.TabIndex = 44
        Me.Label232.Text = ">"
        '
        'PcZ_P4
        '
        Me.PcZ_P4.Enabled = False
        Me.PcZ_P4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcZ_P4.Location = New System.Drawing.Point(171, 232)
        Me.PcZ_P4.Name = "PcZ_P4"
        Me.PcZ_P4.Size = New System.Drawing.Size(40, 22)
        Me.PcZ_P4.TabIndex = 45
        Me.PcZ_P4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PcY_P4
        '
        Me.PcY_P4.Enabled = False
        Me.PcY_P4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcY_P4.Location = New System.Drawing.Point(120, 232)
        Me.PcY_P4.Name = "PcY_P4"
        Me.PcY_P4.Size = New System.Drawing.Size(40, 22)
        Me.PcY_P4.TabIndex = 46
        Me.PcY_P4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PcX_P4
        '
        Me.PcX_P4.Enabled = False
        Me.PcX_P4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcX_P4.Location = New System.Drawing.Point(69, 232)
        Me.PcX_P4.Name = "PcX_P4"
        Me.PcX_P4.Size = New System.Drawing.Size(40, 22)
        Me.PcX_P4.TabIndex = 47
        Me.PcX_P4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label233.Location = New System.Drawing.Point(2, 235)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(67, 16)
        Me.Label233.TabIndex = 48
        Me.Label233.Text = "<x,y,z>=<"
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.Location = New System.Drawing.Point(109, 233)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(11, 24)
        Me.Label234.TabIndex = 49
        Me.Label234.Text = ","
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.Location = New System.Drawing.Point(160, 233)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(11, 24)
        Me.Label235.TabIndex = 50
        Me.Label235.Text = ","
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.Location = New System.Drawing.Point(211, 235)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(52, 16)
        Me.Label236.TabIndex = 51
        Me.Label236.Text = "> + t  <"
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Location = New System.Drawing.Point(104, 205)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(46, 13)
        Me.Label237.TabIndex = 52
        Me.Label237.Text = "RECTA:"
        '
        'EtiquetaPlano1_P4
        '
        Me.EtiquetaPlano1_P4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaPlano1_P4.Location = New System.Drawing.Point(58, 35)
        Me.EtiquetaPlano1_P4.Name = "EtiquetaPlano1_P4"
        Me.EtiquetaPlano1_P4.Size = New System.Drawing.Size(39, 22)
        Me.EtiquetaPlano1_P4.TabIndex = 53
        Me.EtiquetaPlano1_P4.Text = "PL1"
        Me.EtiquetaPlano1_P4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Location = New System.Drawing.Point(305, 86)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(15, 13)
        Me.Label238.TabIndex = 54
        Me.Label238.Text = "D"
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Location = New System.Drawing.Point(209, 86)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(14, 13)
        Me.Label239.TabIndex = 55
        Me.Label239.Text = "C"
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Location = New System.Drawing.Point(114, 85)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(14, 13)
        Me.Label240.TabIndex = 56
        Me.Label240.Text = "B"
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Location = New System.Drawing.Point(26, 85)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(14, 13)
        Me.Label241.TabIndex = 57
        Me.Label241.Text = "A"
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.Location = New System.Drawing.Point(344, 62)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(39, 24)
        Me.Label242.TabIndex = 58
        Me.Label242.Text = "= 0"
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.Location = New System.Drawing.Point(248, 61)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(38, 24)
        Me.Label243.TabIndex = 59
        Me.Label243.Text = "z +"
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.Location = New System.Drawing.Point(58, 61)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(39, 24)
        Me.Label244.TabIndex = 60
        Me.Label244.Text = "x +"
        '
        'D1_P4
        '
        Me.D1_P4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D1_P4.Location = New System.Drawing.Point(292, 63)
        Me.D1_P4.Name = "D1_P4"
        Me.D1_P4.Size = New System.Drawing.Size(40, 22)
        Me.D1_P4.TabIndex = 61
        Me.D1_P4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C1_P4
        '
        Me.C1_P4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1_P4.Location = New System.Drawing.Point(197, 63)
        Me.C1_P4.Name = "C1_P4"
        Me.C1_P4.Size = New System.Drawing.Size(40, 22)
        Me.C1_P4.TabIndex = 62
        Me.C1_P4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B1_P4
        '
        Me.B1_P4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1_P4.Location = New System.Drawing.Point(101, 61)
        Me.B1_P4.Name = "B1_P4"
        Me.B1_P4.Size = New System.Drawing.Size(40, 22)
        Me.B1_P4.TabIndex = 63
        Me.B1_P4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A1_P4
        '
        Me.A1_P4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A1_P4.Location = New System.Drawing.Point(12, 62)
        Me.A1_P4.Name = "A1_P4"
        Me.A1_P4.Size = New System.Drawing.Size(40, 22)
        Me.A1_P4.TabIndex = 64
        Me.A1_P4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.Location = New System.Drawing.Point(151, 62)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(38, 24)
        Me.Label245.TabIndex = 65
        Me.Label245.Text = "y +"
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Location = New System.Drawing.Point(12, 41)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(46, 13)
        Me.Label246.TabIndex = 66
        Me.Label246.Text = "PLANO:"
        '
        'CalculaRectaInterseccionPlanos
        '
        Me.CalculaRectaInterseccionPlanos.Location = New System.Drawing.Point(12, 198)
        Me.CalculaRectaInterseccionPlanos.Name = "CalculaRectaInterseccionPlanos"
        Me.CalculaRectaInterseccionPlanos.Size = New System.Drawing.Size(76, 25)
        Me.CalculaRectaInterseccionPlanos.TabIndex = 67
        Me.CalculaRectaInterseccionPlanos.Text = "CALCULAR"
        Me.CalculaRectaInterseccionPlanos.UseVisualStyleBackColor = True
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(5, 16)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(330, 16)
        Me.Label251.TabIndex = 68
        Me.Label251.Text = "RECTA DE INTERSECCION DE DOS PLANOS"
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.Location = New System.Drawing.Point(400, 16)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(0, 13)
        Me.Label252.TabIndex = 69
        '
        'Principal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(831, 520)
        Me.Controls.Add(Me.GrupoGenerarNuevoLugarGeometrico)
        Me.Controls.Add(Me.GrupoLugaresGeometricos)
        Me.Name = "Principal"
        Me.Text = "GEOMETRIA ANALITICA 3D"
        Me.GrupoLugaresGeometricos.ResumeLayout(False)
        Me.GrupoLugaresGeometricos.PerformLayout()
        CType(Me.LogoIE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoUV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DatosAdicionales.ResumeLayout(False)
        Me.DatosAdicionales.PerformLayout()
        Me.GrupoGenerarNuevoLugarGeometrico.ResumeLayout(False)
        Me.OpcionesLugares.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.R2_ElegirAoB.ResumeLayout(False)
        Me.R2_ElegirAoB.PerformLayout()
        Me.R2_ElegirABoBA.ResumeLayout(False)
        Me.R2_ElegirABoBA.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.GrupoDatosGrafico_P1.ResumeLayout(False)
        Me.GrupoDatosGrafico_P1.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GrupoEcuacionPlano.ResumeLayout(False)
        Me.GrupoEcuacionPlano.PerformLayout()
        Me.GrupoVectorPuntoPlano.ResumeLayout(False)
        Me.GrupoVectorPuntoPlano.PerformLayout()
        Me.GrupoTresPuntosPlano.ResumeLayout(False)
        Me.GrupoTresPuntosPlano.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.ResumeLayout(False)
    End Sub

End Class
