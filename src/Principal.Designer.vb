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
        Me.OpcionIntervaloXY = New System.Windows.Forms.GroupBox()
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
        Me.OpcionIntervaloXY.SuspendLayout()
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

End Class
