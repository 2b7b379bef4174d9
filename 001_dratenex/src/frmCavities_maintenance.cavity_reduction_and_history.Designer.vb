Partial Class frmCavities_maintenance
    Inherits System.Windows.Forms.Form

    'NOTE: THE FOLLOWING PROCEDURE IS REQUIRED BY THE WINDOWS FORM DESIGNER
    'IT CAN BE MODIFIED USING THE WINDOWS FORM DESIGNER.  
    'DO NOT MODIFY IT USING THE CODE EDITOR.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCavities_maintenance))
        Me.gpbfrmCavities_maintenance_cavity_reduction = New System.Windows.Forms.GroupBox()
        Me.gpbCavity_reduction72 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description72 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id72 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction71 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description71 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id71 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction70 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description70 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id70 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction64 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description64 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id64 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction69 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description69 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id69 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction68 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description68 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id68 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction63 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description63 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id63 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction62 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description62 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id62 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction61 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description61 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id61 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction60 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description60 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id60 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction67 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description67 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id67 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction59 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description59 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id59 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction66 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description66 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id66 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction58 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description58 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id58 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction56 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description56 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id56 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction55 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description55 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id55 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction54 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description54 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id54 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction48 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description48 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id48 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction47 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description47 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id47 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction53 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description53 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id53 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction52 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description52 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id52 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction51 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description51 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id51 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction50 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description50 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id50 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction46 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description46 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id46 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction45 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description45 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id45 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction44 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description44 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id44 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction43 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description43 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id43 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction42 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description42 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id42 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction40 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description40 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id40 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction32 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description32 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id32 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction39 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description39 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id39 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction31 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description31 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id31 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction38 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description38 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id38 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction37 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description37 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id37 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction36 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description36 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id36 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction35 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description35 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id35 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction34 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description34 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id34 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction30 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description30 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id30 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction29 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description29 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id29 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction28 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description28 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id28 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction27 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description27 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id27 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction26 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description26 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id26 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction24 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description24 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id24 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction23 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description23 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id23 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction22 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description22 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id22 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction21 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description21 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id21 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction20 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description20 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id20 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction19 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description19 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id19 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction18 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description18 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id18 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction16 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description16 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id16 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction15 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description15 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id15 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction14 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description14 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id14 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction12 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description12 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id12 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction13 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description13 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id13 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction11 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description11 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id11 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction10 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description10 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id10 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction8 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description8 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id8 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction65 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description65 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id65 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction49 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description49 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id49 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction57 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description57 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id57 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction33 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description33 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id33 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction25 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description25 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id25 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction41 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description41 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id41 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction17 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description17 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id17 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction9 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description9 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id9 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction7 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description7 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id7 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction6 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description6 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id6 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction5 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description5 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id5 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction3 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description3 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id3 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction2 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description2 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id2 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction4 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description4 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id4 = New System.Windows.Forms.Label()
        Me.gpbCavity_reduction1 = New System.Windows.Forms.GroupBox()
        Me.lblCavity_reduction_insert_description1 = New System.Windows.Forms.Label()
        Me.lblCavity_reduction_insert_id1 = New System.Windows.Forms.Label()
        Me.btnCavity_reduction_watch = New System.Windows.Forms.Button()
        Me.btnCavity_reduction_open = New System.Windows.Forms.Button()
        Me.btnCavity_reduction_close = New System.Windows.Forms.Button()
        Me.btnCavity_reduction_cancel = New System.Windows.Forms.Button()
        Me.gpbCavity_reduction_head = New System.Windows.Forms.GroupBox()
        Me.picCavity_reduction = New System.Windows.Forms.PictureBox()
        Me.lblCavity_reduction_head = New System.Windows.Forms.Label()
        Me.gpbCavity_history = New System.Windows.Forms.GroupBox()
        Me.dgvCavity_history = New System.Windows.Forms.DataGridView()
        Me.gpbfrmCavities_maintenance_cavity_reduction.SuspendLayout()
        Me.gpbCavity_reduction72.SuspendLayout()
        Me.gpbCavity_reduction71.SuspendLayout()
        Me.gpbCavity_reduction70.SuspendLayout()
        Me.gpbCavity_reduction64.SuspendLayout()
        Me.gpbCavity_reduction69.SuspendLayout()
        Me.gpbCavity_reduction68.SuspendLayout()
        Me.gpbCavity_reduction63.SuspendLayout()
        Me.gpbCavity_reduction62.SuspendLayout()
        Me.gpbCavity_reduction61.SuspendLayout()
        Me.gpbCavity_reduction60.SuspendLayout()
        Me.gpbCavity_reduction67.SuspendLayout()
        Me.gpbCavity_reduction59.SuspendLayout()
        Me.gpbCavity_reduction66.SuspendLayout()
        Me.gpbCavity_reduction58.SuspendLayout()
        Me.gpbCavity_reduction56.SuspendLayout()
        Me.gpbCavity_reduction55.SuspendLayout()
        Me.gpbCavity_reduction54.SuspendLayout()
        Me.gpbCavity_reduction48.SuspendLayout()
        Me.gpbCavity_reduction47.SuspendLayout()
        Me.gpbCavity_reduction53.SuspendLayout()
        Me.gpbCavity_reduction52.SuspendLayout()
        Me.gpbCavity_reduction51.SuspendLayout()
        Me.gpbCavity_reduction50.SuspendLayout()
        Me.gpbCavity_reduction46.SuspendLayout()
        Me.gpbCavity_reduction45.SuspendLayout()
        Me.gpbCavity_reduction44.SuspendLayout()
        Me.gpbCavity_reduction43.SuspendLayout()
        Me.gpbCavity_reduction42.SuspendLayout()
        Me.gpbCavity_reduction40.SuspendLayout()
        Me.gpbCavity_reduction32.SuspendLayout()
        Me.gpbCavity_reduction39.SuspendLayout()
        Me.gpbCavity_reduction31.SuspendLayout()
        Me.gpbCavity_reduction38.SuspendLayout()
        Me.gpbCavity_reduction37.SuspendLayout()
        Me.gpbCavity_reduction36.SuspendLayout()
        Me.gpbCavity_reduction35.SuspendLayout()
        Me.gpbCavity_reduction34.SuspendLayout()
        Me.gpbCavity_reduction30.SuspendLayout()
        Me.gpbCavity_reduction29.SuspendLayout()
        Me.gpbCavity_reduction28.SuspendLayout()
        Me.gpbCavity_reduction27.SuspendLayout()
        Me.gpbCavity_reduction26.SuspendLayout()
        Me.gpbCavity_reduction24.SuspendLayout()
        Me.gpbCavity_reduction23.SuspendLayout()
        Me.gpbCavity_reduction22.SuspendLayout()
        Me.gpbCavity_reduction21.SuspendLayout()
        Me.gpbCavity_reduction20.SuspendLayout()
        Me.gpbCavity_reduction19.SuspendLayout()
        Me.gpbCavity_reduction18.SuspendLayout()
        Me.gpbCavity_reduction16.SuspendLayout()
        Me.gpbCavity_reduction15.SuspendLayout()
        Me.gpbCavity_reduction14.SuspendLayout()
        Me.gpbCavity_reduction12.SuspendLayout()
        Me.gpbCavity_reduction13.SuspendLayout()
        Me.gpbCavity_reduction11.SuspendLayout()
        Me.gpbCavity_reduction10.SuspendLayout()
        Me.gpbCavity_reduction8.SuspendLayout()
        Me.gpbCavity_reduction65.SuspendLayout()
        Me.gpbCavity_reduction49.SuspendLayout()
        Me.gpbCavity_reduction57.SuspendLayout()
        Me.gpbCavity_reduction33.SuspendLayout()
        Me.gpbCavity_reduction25.SuspendLayout()
        Me.gpbCavity_reduction41.SuspendLayout()
        Me.gpbCavity_reduction17.SuspendLayout()
        Me.gpbCavity_reduction9.SuspendLayout()
        Me.gpbCavity_reduction7.SuspendLayout()
        Me.gpbCavity_reduction6.SuspendLayout()
        Me.gpbCavity_reduction5.SuspendLayout()
        Me.gpbCavity_reduction3.SuspendLayout()
        Me.gpbCavity_reduction2.SuspendLayout()
        Me.gpbCavity_reduction4.SuspendLayout()
        Me.gpbCavity_reduction1.SuspendLayout()
        Me.gpbCavity_reduction_head.SuspendLayout()
        CType(Me.picCavity_reduction, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbCavity_history.SuspendLayout()
        CType(Me.dgvCavity_history, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbfrmCavities_maintenance_cavity_reduction
        '
        Me.gpbfrmCavities_maintenance_cavity_reduction.AutoSize = True
        Me.gpbfrmCavities_maintenance_cavity_reduction.CausesValidation = False
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction72)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction71)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction70)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction64)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction69)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction68)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction63)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction62)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction61)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction60)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction67)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction59)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction66)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction58)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction56)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction55)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction54)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction48)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction47)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction53)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction52)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction51)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction50)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction46)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction45)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction44)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction43)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction42)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction40)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction32)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction39)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction31)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction38)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction37)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction36)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction35)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction34)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction30)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction29)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction28)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction27)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction26)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction24)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction23)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction22)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction21)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction20)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction19)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction18)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction16)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction15)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction14)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction12)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction13)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction11)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction10)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction8)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction65)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction49)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction57)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction33)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction25)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction41)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction17)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction9)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction7)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction6)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction5)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction3)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction2)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction4)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Controls.Add(Me.gpbCavity_reduction1)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Location = New System.Drawing.Point(177, 47)
        Me.gpbfrmCavities_maintenance_cavity_reduction.Name = "gpbfrmCavities_maintenance_cavity_reduction"
        Me.gpbfrmCavities_maintenance_cavity_reduction.Size = New System.Drawing.Size(838, 588)
        Me.gpbfrmCavities_maintenance_cavity_reduction.TabIndex = 96
        Me.gpbfrmCavities_maintenance_cavity_reduction.TabStop = False
        '
        'gpbCavity_reduction72
        '
        Me.gpbCavity_reduction72.Controls.Add(Me.lblCavity_reduction_insert_description72)
        Me.gpbCavity_reduction72.Controls.Add(Me.lblCavity_reduction_insert_id72)
        Me.gpbCavity_reduction72.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction72.Location = New System.Drawing.Point(734, 507)
        Me.gpbCavity_reduction72.Name = "gpbCavity_reduction72"
        Me.gpbCavity_reduction72.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction72.TabIndex = 162
        Me.gpbCavity_reduction72.TabStop = False
        Me.gpbCavity_reduction72.Text = "72"
        '
        'lblCavity_reduction_insert_description72
        '
        Me.lblCavity_reduction_insert_description72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description72.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description72.Name = "lblCavity_reduction_insert_description72"
        Me.lblCavity_reduction_insert_description72.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description72.TabIndex = 100
        Me.lblCavity_reduction_insert_description72.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id72
        '
        Me.lblCavity_reduction_insert_id72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id72.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id72.Name = "lblCavity_reduction_insert_id72"
        Me.lblCavity_reduction_insert_id72.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id72.TabIndex = 99
        Me.lblCavity_reduction_insert_id72.Text = "Insert ID"
        '
        'gpbCavity_reduction71
        '
        Me.gpbCavity_reduction71.Controls.Add(Me.lblCavity_reduction_insert_description71)
        Me.gpbCavity_reduction71.Controls.Add(Me.lblCavity_reduction_insert_id71)
        Me.gpbCavity_reduction71.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction71.Location = New System.Drawing.Point(630, 507)
        Me.gpbCavity_reduction71.Name = "gpbCavity_reduction71"
        Me.gpbCavity_reduction71.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction71.TabIndex = 161
        Me.gpbCavity_reduction71.TabStop = False
        Me.gpbCavity_reduction71.Text = "71"
        '
        'lblCavity_reduction_insert_description71
        '
        Me.lblCavity_reduction_insert_description71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description71.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description71.Name = "lblCavity_reduction_insert_description71"
        Me.lblCavity_reduction_insert_description71.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description71.TabIndex = 100
        Me.lblCavity_reduction_insert_description71.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id71
        '
        Me.lblCavity_reduction_insert_id71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id71.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id71.Name = "lblCavity_reduction_insert_id71"
        Me.lblCavity_reduction_insert_id71.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id71.TabIndex = 99
        Me.lblCavity_reduction_insert_id71.Text = "Insert ID"
        '
        'gpbCavity_reduction70
        '
        Me.gpbCavity_reduction70.Controls.Add(Me.lblCavity_reduction_insert_description70)
        Me.gpbCavity_reduction70.Controls.Add(Me.lblCavity_reduction_insert_id70)
        Me.gpbCavity_reduction70.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction70.Location = New System.Drawing.Point(526, 507)
        Me.gpbCavity_reduction70.Name = "gpbCavity_reduction70"
        Me.gpbCavity_reduction70.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction70.TabIndex = 160
        Me.gpbCavity_reduction70.TabStop = False
        Me.gpbCavity_reduction70.Text = "70"
        '
        'lblCavity_reduction_insert_description70
        '
        Me.lblCavity_reduction_insert_description70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description70.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description70.Name = "lblCavity_reduction_insert_description70"
        Me.lblCavity_reduction_insert_description70.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description70.TabIndex = 100
        Me.lblCavity_reduction_insert_description70.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id70
        '
        Me.lblCavity_reduction_insert_id70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id70.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id70.Name = "lblCavity_reduction_insert_id70"
        Me.lblCavity_reduction_insert_id70.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id70.TabIndex = 99
        Me.lblCavity_reduction_insert_id70.Text = "Insert ID"
        '
        'gpbCavity_reduction64
        '
        Me.gpbCavity_reduction64.Controls.Add(Me.lblCavity_reduction_insert_description64)
        Me.gpbCavity_reduction64.Controls.Add(Me.lblCavity_reduction_insert_id64)
        Me.gpbCavity_reduction64.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction64.Location = New System.Drawing.Point(734, 445)
        Me.gpbCavity_reduction64.Name = "gpbCavity_reduction64"
        Me.gpbCavity_reduction64.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction64.TabIndex = 159
        Me.gpbCavity_reduction64.TabStop = False
        Me.gpbCavity_reduction64.Text = "64"
        '
        'lblCavity_reduction_insert_description64
        '
        Me.lblCavity_reduction_insert_description64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description64.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description64.Name = "lblCavity_reduction_insert_description64"
        Me.lblCavity_reduction_insert_description64.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description64.TabIndex = 100
        Me.lblCavity_reduction_insert_description64.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id64
        '
        Me.lblCavity_reduction_insert_id64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id64.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id64.Name = "lblCavity_reduction_insert_id64"
        Me.lblCavity_reduction_insert_id64.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id64.TabIndex = 99
        Me.lblCavity_reduction_insert_id64.Text = "Insert ID"
        '
        'gpbCavity_reduction69
        '
        Me.gpbCavity_reduction69.Controls.Add(Me.lblCavity_reduction_insert_description69)
        Me.gpbCavity_reduction69.Controls.Add(Me.lblCavity_reduction_insert_id69)
        Me.gpbCavity_reduction69.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction69.Location = New System.Drawing.Point(422, 507)
        Me.gpbCavity_reduction69.Name = "gpbCavity_reduction69"
        Me.gpbCavity_reduction69.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction69.TabIndex = 158
        Me.gpbCavity_reduction69.TabStop = False
        Me.gpbCavity_reduction69.Text = "69"
        '
        'lblCavity_reduction_insert_description69
        '
        Me.lblCavity_reduction_insert_description69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description69.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description69.Name = "lblCavity_reduction_insert_description69"
        Me.lblCavity_reduction_insert_description69.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description69.TabIndex = 100
        Me.lblCavity_reduction_insert_description69.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id69
        '
        Me.lblCavity_reduction_insert_id69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id69.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id69.Name = "lblCavity_reduction_insert_id69"
        Me.lblCavity_reduction_insert_id69.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id69.TabIndex = 99
        Me.lblCavity_reduction_insert_id69.Text = "Insert ID"
        '
        'gpbCavity_reduction68
        '
        Me.gpbCavity_reduction68.Controls.Add(Me.lblCavity_reduction_insert_description68)
        Me.gpbCavity_reduction68.Controls.Add(Me.lblCavity_reduction_insert_id68)
        Me.gpbCavity_reduction68.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction68.Location = New System.Drawing.Point(318, 507)
        Me.gpbCavity_reduction68.Name = "gpbCavity_reduction68"
        Me.gpbCavity_reduction68.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction68.TabIndex = 157
        Me.gpbCavity_reduction68.TabStop = False
        Me.gpbCavity_reduction68.Text = "68"
        '
        'lblCavity_reduction_insert_description68
        '
        Me.lblCavity_reduction_insert_description68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description68.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description68.Name = "lblCavity_reduction_insert_description68"
        Me.lblCavity_reduction_insert_description68.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description68.TabIndex = 100
        Me.lblCavity_reduction_insert_description68.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id68
        '
        Me.lblCavity_reduction_insert_id68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id68.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id68.Name = "lblCavity_reduction_insert_id68"
        Me.lblCavity_reduction_insert_id68.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id68.TabIndex = 99
        Me.lblCavity_reduction_insert_id68.Text = "Insert ID"
        '
        'gpbCavity_reduction63
        '
        Me.gpbCavity_reduction63.Controls.Add(Me.lblCavity_reduction_insert_description63)
        Me.gpbCavity_reduction63.Controls.Add(Me.lblCavity_reduction_insert_id63)
        Me.gpbCavity_reduction63.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction63.Location = New System.Drawing.Point(630, 445)
        Me.gpbCavity_reduction63.Name = "gpbCavity_reduction63"
        Me.gpbCavity_reduction63.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction63.TabIndex = 156
        Me.gpbCavity_reduction63.TabStop = False
        Me.gpbCavity_reduction63.Text = "63"
        '
        'lblCavity_reduction_insert_description63
        '
        Me.lblCavity_reduction_insert_description63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description63.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description63.Name = "lblCavity_reduction_insert_description63"
        Me.lblCavity_reduction_insert_description63.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description63.TabIndex = 100
        Me.lblCavity_reduction_insert_description63.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id63
        '
        Me.lblCavity_reduction_insert_id63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id63.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id63.Name = "lblCavity_reduction_insert_id63"
        Me.lblCavity_reduction_insert_id63.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id63.TabIndex = 99
        Me.lblCavity_reduction_insert_id63.Text = "Insert ID"
        '
        'gpbCavity_reduction62
        '
        Me.gpbCavity_reduction62.Controls.Add(Me.lblCavity_reduction_insert_description62)
        Me.gpbCavity_reduction62.Controls.Add(Me.lblCavity_reduction_insert_id62)
        Me.gpbCavity_reduction62.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction62.Location = New System.Drawing.Point(526, 445)
        Me.gpbCavity_reduction62.Name = "gpbCavity_reduction62"
        Me.gpbCavity_reduction62.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction62.TabIndex = 155
        Me.gpbCavity_reduction62.TabStop = False
        Me.gpbCavity_reduction62.Text = "62"
        '
        'lblCavity_reduction_insert_description62
        '
        Me.lblCavity_reduction_insert_description62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description62.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description62.Name = "lblCavity_reduction_insert_description62"
        Me.lblCavity_reduction_insert_description62.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description62.TabIndex = 100
        Me.lblCavity_reduction_insert_description62.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id62
        '
        Me.lblCavity_reduction_insert_id62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id62.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id62.Name = "lblCavity_reduction_insert_id62"
        Me.lblCavity_reduction_insert_id62.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id62.TabIndex = 99
        Me.lblCavity_reduction_insert_id62.Text = "Insert ID"
        '
        'gpbCavity_reduction61
        '
        Me.gpbCavity_reduction61.Controls.Add(Me.lblCavity_reduction_insert_description61)
        Me.gpbCavity_reduction61.Controls.Add(Me.lblCavity_reduction_insert_id61)
        Me.gpbCavity_reduction61.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction61.Location = New System.Drawing.Point(422, 445)
        Me.gpbCavity_reduction61.Name = "gpbCavity_reduction61"
        Me.gpbCavity_reduction61.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction61.TabIndex = 154
        Me.gpbCavity_reduction61.TabStop = False
        Me.gpbCavity_reduction61.Text = "61"
        '
        'lblCavity_reduction_insert_description61
        '
        Me.lblCavity_reduction_insert_description61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description61.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description61.Name = "lblCavity_reduction_insert_description61"
        Me.lblCavity_reduction_insert_description61.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description61.TabIndex = 100
        Me.lblCavity_reduction_insert_description61.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id61
        '
        Me.lblCavity_reduction_insert_id61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id61.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id61.Name = "lblCavity_reduction_insert_id61"
        Me.lblCavity_reduction_insert_id61.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id61.TabIndex = 99
        Me.lblCavity_reduction_insert_id61.Text = "Insert ID"
        '
        'gpbCavity_reduction60
        '
        Me.gpbCavity_reduction60.Controls.Add(Me.lblCavity_reduction_insert_description60)
        Me.gpbCavity_reduction60.Controls.Add(Me.lblCavity_reduction_insert_id60)
        Me.gpbCavity_reduction60.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction60.Location = New System.Drawing.Point(318, 445)
        Me.gpbCavity_reduction60.Name = "gpbCavity_reduction60"
        Me.gpbCavity_reduction60.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction60.TabIndex = 153
        Me.gpbCavity_reduction60.TabStop = False
        Me.gpbCavity_reduction60.Text = "60"
        '
        'lblCavity_reduction_insert_description60
        '
        Me.lblCavity_reduction_insert_description60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description60.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description60.Name = "lblCavity_reduction_insert_description60"
        Me.lblCavity_reduction_insert_description60.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description60.TabIndex = 100
        Me.lblCavity_reduction_insert_description60.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id60
        '
        Me.lblCavity_reduction_insert_id60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id60.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id60.Name = "lblCavity_reduction_insert_id60"
        Me.lblCavity_reduction_insert_id60.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id60.TabIndex = 99
        Me.lblCavity_reduction_insert_id60.Text = "Insert ID"
        '
        'gpbCavity_reduction67
        '
        Me.gpbCavity_reduction67.Controls.Add(Me.lblCavity_reduction_insert_description67)
        Me.gpbCavity_reduction67.Controls.Add(Me.lblCavity_reduction_insert_id67)
        Me.gpbCavity_reduction67.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction67.Location = New System.Drawing.Point(214, 507)
        Me.gpbCavity_reduction67.Name = "gpbCavity_reduction67"
        Me.gpbCavity_reduction67.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction67.TabIndex = 152
        Me.gpbCavity_reduction67.TabStop = False
        Me.gpbCavity_reduction67.Text = "67"
        '
        'lblCavity_reduction_insert_description67
        '
        Me.lblCavity_reduction_insert_description67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description67.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description67.Name = "lblCavity_reduction_insert_description67"
        Me.lblCavity_reduction_insert_description67.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description67.TabIndex = 100
        Me.lblCavity_reduction_insert_description67.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id67
        '
        Me.lblCavity_reduction_insert_id67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id67.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id67.Name = "lblCavity_reduction_insert_id67"
        Me.lblCavity_reduction_insert_id67.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id67.TabIndex = 99
        Me.lblCavity_reduction_insert_id67.Text = "Insert ID"
        '
        'gpbCavity_reduction59
        '
        Me.gpbCavity_reduction59.Controls.Add(Me.lblCavity_reduction_insert_description59)
        Me.gpbCavity_reduction59.Controls.Add(Me.lblCavity_reduction_insert_id59)
        Me.gpbCavity_reduction59.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction59.Location = New System.Drawing.Point(214, 445)
        Me.gpbCavity_reduction59.Name = "gpbCavity_reduction59"
        Me.gpbCavity_reduction59.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction59.TabIndex = 151
        Me.gpbCavity_reduction59.TabStop = False
        Me.gpbCavity_reduction59.Text = "59"
        '
        'lblCavity_reduction_insert_description59
        '
        Me.lblCavity_reduction_insert_description59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description59.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description59.Name = "lblCavity_reduction_insert_description59"
        Me.lblCavity_reduction_insert_description59.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description59.TabIndex = 100
        Me.lblCavity_reduction_insert_description59.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id59
        '
        Me.lblCavity_reduction_insert_id59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id59.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id59.Name = "lblCavity_reduction_insert_id59"
        Me.lblCavity_reduction_insert_id59.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id59.TabIndex = 99
        Me.lblCavity_reduction_insert_id59.Text = "Insert ID"
        '
        'gpbCavity_reduction66
        '
        Me.gpbCavity_reduction66.Controls.Add(Me.lblCavity_reduction_insert_description66)
        Me.gpbCavity_reduction66.Controls.Add(Me.lblCavity_reduction_insert_id66)
        Me.gpbCavity_reduction66.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction66.Location = New System.Drawing.Point(110, 507)
        Me.gpbCavity_reduction66.Name = "gpbCavity_reduction66"
        Me.gpbCavity_reduction66.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction66.TabIndex = 150
        Me.gpbCavity_reduction66.TabStop = False
        Me.gpbCavity_reduction66.Text = "66"
        '
        'lblCavity_reduction_insert_description66
        '
        Me.lblCavity_reduction_insert_description66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description66.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description66.Name = "lblCavity_reduction_insert_description66"
        Me.lblCavity_reduction_insert_description66.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description66.TabIndex = 100
        Me.lblCavity_reduction_insert_description66.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id66
        '
        Me.lblCavity_reduction_insert_id66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id66.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id66.Name = "lblCavity_reduction_insert_id66"
        Me.lblCavity_reduction_insert_id66.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id66.TabIndex = 99
        Me.lblCavity_reduction_insert_id66.Text = "Insert ID"
        '
        'gpbCavity_reduction58
        '
        Me.gpbCavity_reduction58.Controls.Add(Me.lblCavity_reduction_insert_description58)
        Me.gpbCavity_reduction58.Controls.Add(Me.lblCavity_reduction_insert_id58)
        Me.gpbCavity_reduction58.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction58.Location = New System.Drawing.Point(110, 445)
        Me.gpbCavity_reduction58.Name = "gpbCavity_reduction58"
        Me.gpbCavity_reduction58.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction58.TabIndex = 149
        Me.gpbCavity_reduction58.TabStop = False
        Me.gpbCavity_reduction58.Text = "58"
        '
        'lblCavity_reduction_insert_description58
        '
        Me.lblCavity_reduction_insert_description58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description58.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description58.Name = "lblCavity_reduction_insert_description58"
        Me.lblCavity_reduction_insert_description58.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description58.TabIndex = 100
        Me.lblCavity_reduction_insert_description58.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id58
        '
        Me.lblCavity_reduction_insert_id58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id58.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id58.Name = "lblCavity_reduction_insert_id58"
        Me.lblCavity_reduction_insert_id58.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id58.TabIndex = 99
        Me.lblCavity_reduction_insert_id58.Text = "Insert ID"
        '
        'gpbCavity_reduction56
        '
        Me.gpbCavity_reduction56.Controls.Add(Me.lblCavity_reduction_insert_description56)
        Me.gpbCavity_reduction56.Controls.Add(Me.lblCavity_reduction_insert_id56)
        Me.gpbCavity_reduction56.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction56.Location = New System.Drawing.Point(734, 381)
        Me.gpbCavity_reduction56.Name = "gpbCavity_reduction56"
        Me.gpbCavity_reduction56.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction56.TabIndex = 148
        Me.gpbCavity_reduction56.TabStop = False
        Me.gpbCavity_reduction56.Text = "56"
        '
        'lblCavity_reduction_insert_description56
        '
        Me.lblCavity_reduction_insert_description56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description56.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description56.Name = "lblCavity_reduction_insert_description56"
        Me.lblCavity_reduction_insert_description56.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description56.TabIndex = 100
        Me.lblCavity_reduction_insert_description56.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id56
        '
        Me.lblCavity_reduction_insert_id56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id56.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id56.Name = "lblCavity_reduction_insert_id56"
        Me.lblCavity_reduction_insert_id56.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id56.TabIndex = 99
        Me.lblCavity_reduction_insert_id56.Text = "Insert ID"
        '
        'gpbCavity_reduction55
        '
        Me.gpbCavity_reduction55.Controls.Add(Me.lblCavity_reduction_insert_description55)
        Me.gpbCavity_reduction55.Controls.Add(Me.lblCavity_reduction_insert_id55)
        Me.gpbCavity_reduction55.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction55.Location = New System.Drawing.Point(630, 381)
        Me.gpbCavity_reduction55.Name = "gpbCavity_reduction55"
        Me.gpbCavity_reduction55.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction55.TabIndex = 147
        Me.gpbCavity_reduction55.TabStop = False
        Me.gpbCavity_reduction55.Text = "55"
        '
        'lblCavity_reduction_insert_description55
        '
        Me.lblCavity_reduction_insert_description55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description55.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description55.Name = "lblCavity_reduction_insert_description55"
        Me.lblCavity_reduction_insert_description55.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description55.TabIndex = 100
        Me.lblCavity_reduction_insert_description55.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id55
        '
        Me.lblCavity_reduction_insert_id55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id55.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id55.Name = "lblCavity_reduction_insert_id55"
        Me.lblCavity_reduction_insert_id55.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id55.TabIndex = 99
        Me.lblCavity_reduction_insert_id55.Text = "Insert ID"
        '
        'gpbCavity_reduction54
        '
        Me.gpbCavity_reduction54.Controls.Add(Me.lblCavity_reduction_insert_description54)
        Me.gpbCavity_reduction54.Controls.Add(Me.lblCavity_reduction_insert_id54)
        Me.gpbCavity_reduction54.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction54.Location = New System.Drawing.Point(526, 381)
        Me.gpbCavity_reduction54.Name = "gpbCavity_reduction54"
        Me.gpbCavity_reduction54.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction54.TabIndex = 146
        Me.gpbCavity_reduction54.TabStop = False
        Me.gpbCavity_reduction54.Text = "54"
        '
        'lblCavity_reduction_insert_description54
        '
        Me.lblCavity_reduction_insert_description54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description54.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description54.Name = "lblCavity_reduction_insert_description54"
        Me.lblCavity_reduction_insert_description54.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description54.TabIndex = 100
        Me.lblCavity_reduction_insert_description54.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id54
        '
        Me.lblCavity_reduction_insert_id54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id54.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id54.Name = "lblCavity_reduction_insert_id54"
        Me.lblCavity_reduction_insert_id54.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id54.TabIndex = 99
        Me.lblCavity_reduction_insert_id54.Text = "Insert ID"
        '
        'gpbCavity_reduction48
        '
        Me.gpbCavity_reduction48.Controls.Add(Me.lblCavity_reduction_insert_description48)
        Me.gpbCavity_reduction48.Controls.Add(Me.lblCavity_reduction_insert_id48)
        Me.gpbCavity_reduction48.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction48.Location = New System.Drawing.Point(734, 318)
        Me.gpbCavity_reduction48.Name = "gpbCavity_reduction48"
        Me.gpbCavity_reduction48.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction48.TabIndex = 145
        Me.gpbCavity_reduction48.TabStop = False
        Me.gpbCavity_reduction48.Text = "48"
        '
        'lblCavity_reduction_insert_description48
        '
        Me.lblCavity_reduction_insert_description48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description48.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description48.Name = "lblCavity_reduction_insert_description48"
        Me.lblCavity_reduction_insert_description48.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description48.TabIndex = 100
        Me.lblCavity_reduction_insert_description48.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id48
        '
        Me.lblCavity_reduction_insert_id48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id48.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id48.Name = "lblCavity_reduction_insert_id48"
        Me.lblCavity_reduction_insert_id48.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id48.TabIndex = 99
        Me.lblCavity_reduction_insert_id48.Text = "Insert ID"
        '
        'gpbCavity_reduction47
        '
        Me.gpbCavity_reduction47.Controls.Add(Me.lblCavity_reduction_insert_description47)
        Me.gpbCavity_reduction47.Controls.Add(Me.lblCavity_reduction_insert_id47)
        Me.gpbCavity_reduction47.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction47.Location = New System.Drawing.Point(630, 318)
        Me.gpbCavity_reduction47.Name = "gpbCavity_reduction47"
        Me.gpbCavity_reduction47.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction47.TabIndex = 144
        Me.gpbCavity_reduction47.TabStop = False
        Me.gpbCavity_reduction47.Text = "47"
        '
        'lblCavity_reduction_insert_description47
        '
        Me.lblCavity_reduction_insert_description47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description47.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description47.Name = "lblCavity_reduction_insert_description47"
        Me.lblCavity_reduction_insert_description47.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description47.TabIndex = 100
        Me.lblCavity_reduction_insert_description47.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id47
        '
        Me.lblCavity_reduction_insert_id47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id47.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id47.Name = "lblCavity_reduction_insert_id47"
        Me.lblCavity_reduction_insert_id47.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id47.TabIndex = 99
        Me.lblCavity_reduction_insert_id47.Text = "Insert ID"
        '
        'gpbCavity_reduction53
        '
        Me.gpbCavity_reduction53.Controls.Add(Me.lblCavity_reduction_insert_description53)
        Me.gpbCavity_reduction53.Controls.Add(Me.lblCavity_reduction_insert_id53)
        Me.gpbCavity_reduction53.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction53.Location = New System.Drawing.Point(422, 381)
        Me.gpbCavity_reduction53.Name = "gpbCavity_reduction53"
        Me.gpbCavity_reduction53.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction53.TabIndex = 143
        Me.gpbCavity_reduction53.TabStop = False
        Me.gpbCavity_reduction53.Text = "53"
        '
        'lblCavity_reduction_insert_description53
        '
        Me.lblCavity_reduction_insert_description53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description53.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description53.Name = "lblCavity_reduction_insert_description53"
        Me.lblCavity_reduction_insert_description53.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description53.TabIndex = 100
        Me.lblCavity_reduction_insert_description53.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id53
        '
        Me.lblCavity_reduction_insert_id53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id53.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id53.Name = "lblCavity_reduction_insert_id53"
        Me.lblCavity_reduction_insert_id53.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id53.TabIndex = 99
        Me.lblCavity_reduction_insert_id53.Text = "Insert ID"
        '
        'gpbCavity_reduction52
        '
        Me.gpbCavity_reduction52.Controls.Add(Me.lblCavity_reduction_insert_description52)
        Me.gpbCavity_reduction52.Controls.Add(Me.lblCavity_reduction_insert_id52)
        Me.gpbCavity_reduction52.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction52.Location = New System.Drawing.Point(318, 381)
        Me.gpbCavity_reduction52.Name = "gpbCavity_reduction52"
        Me.gpbCavity_reduction52.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction52.TabIndex = 142
        Me.gpbCavity_reduction52.TabStop = False
        Me.gpbCavity_reduction52.Text = "52"
        '
        'lblCavity_reduction_insert_description52
        '
        Me.lblCavity_reduction_insert_description52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description52.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description52.Name = "lblCavity_reduction_insert_description52"
        Me.lblCavity_reduction_insert_description52.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description52.TabIndex = 100
        Me.lblCavity_reduction_insert_description52.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id52
        '
        Me.lblCavity_reduction_insert_id52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id52.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id52.Name = "lblCavity_reduction_insert_id52"
        Me.lblCavity_reduction_insert_id52.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id52.TabIndex = 99
        Me.lblCavity_reduction_insert_id52.Text = "Insert ID"
        '
        'gpbCavity_reduction51
        '
        Me.gpbCavity_reduction51.Controls.Add(Me.lblCavity_reduction_insert_description51)
        Me.gpbCavity_reduction51.Controls.Add(Me.lblCavity_reduction_insert_id51)
        Me.gpbCavity_reduction51.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction51.Location = New System.Drawing.Point(214, 381)
        Me.gpbCavity_reduction51.Name = "gpbCavity_reduction51"
        Me.gpbCavity_reduction51.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction51.TabIndex = 141
        Me.gpbCavity_reduction51.TabStop = False
        Me.gpbCavity_reduction51.Text = "51"
        '
        'lblCavity_reduction_insert_description51
        '
        Me.lblCavity_reduction_insert_description51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description51.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description51.Name = "lblCavity_reduction_insert_description51"
        Me.lblCavity_reduction_insert_description51.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description51.TabIndex = 100
        Me.lblCavity_reduction_insert_description51.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id51
        '
        Me.lblCavity_reduction_insert_id51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id51.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id51.Name = "lblCavity_reduction_insert_id51"
        Me.lblCavity_reduction_insert_id51.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id51.TabIndex = 99
        Me.lblCavity_reduction_insert_id51.Text = "Insert ID"
        '
        'gpbCavity_reduction50
        '
        Me.gpbCavity_reduction50.Controls.Add(Me.lblCavity_reduction_insert_description50)
        Me.gpbCavity_reduction50.Controls.Add(Me.lblCavity_reduction_insert_id50)
        Me.gpbCavity_reduction50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction50.Location = New System.Drawing.Point(110, 381)
        Me.gpbCavity_reduction50.Name = "gpbCavity_reduction50"
        Me.gpbCavity_reduction50.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction50.TabIndex = 140
        Me.gpbCavity_reduction50.TabStop = False
        Me.gpbCavity_reduction50.Text = "50"
        '
        'lblCavity_reduction_insert_description50
        '
        Me.lblCavity_reduction_insert_description50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description50.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description50.Name = "lblCavity_reduction_insert_description50"
        Me.lblCavity_reduction_insert_description50.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description50.TabIndex = 100
        Me.lblCavity_reduction_insert_description50.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id50
        '
        Me.lblCavity_reduction_insert_id50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id50.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id50.Name = "lblCavity_reduction_insert_id50"
        Me.lblCavity_reduction_insert_id50.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id50.TabIndex = 99
        Me.lblCavity_reduction_insert_id50.Text = "Insert ID"
        '
        'gpbCavity_reduction46
        '
        Me.gpbCavity_reduction46.Controls.Add(Me.lblCavity_reduction_insert_description46)
        Me.gpbCavity_reduction46.Controls.Add(Me.lblCavity_reduction_insert_id46)
        Me.gpbCavity_reduction46.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction46.Location = New System.Drawing.Point(526, 318)
        Me.gpbCavity_reduction46.Name = "gpbCavity_reduction46"
        Me.gpbCavity_reduction46.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction46.TabIndex = 139
        Me.gpbCavity_reduction46.TabStop = False
        Me.gpbCavity_reduction46.Text = "46"
        '
        'lblCavity_reduction_insert_description46
        '
        Me.lblCavity_reduction_insert_description46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description46.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description46.Name = "lblCavity_reduction_insert_description46"
        Me.lblCavity_reduction_insert_description46.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description46.TabIndex = 100
        Me.lblCavity_reduction_insert_description46.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id46
        '
        Me.lblCavity_reduction_insert_id46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id46.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id46.Name = "lblCavity_reduction_insert_id46"
        Me.lblCavity_reduction_insert_id46.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id46.TabIndex = 99
        Me.lblCavity_reduction_insert_id46.Text = "Insert ID"
        '
        'gpbCavity_reduction45
        '
        Me.gpbCavity_reduction45.Controls.Add(Me.lblCavity_reduction_insert_description45)
        Me.gpbCavity_reduction45.Controls.Add(Me.lblCavity_reduction_insert_id45)
        Me.gpbCavity_reduction45.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction45.Location = New System.Drawing.Point(422, 318)
        Me.gpbCavity_reduction45.Name = "gpbCavity_reduction45"
        Me.gpbCavity_reduction45.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction45.TabIndex = 138
        Me.gpbCavity_reduction45.TabStop = False
        Me.gpbCavity_reduction45.Text = "45"
        '
        'lblCavity_reduction_insert_description45
        '
        Me.lblCavity_reduction_insert_description45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description45.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description45.Name = "lblCavity_reduction_insert_description45"
        Me.lblCavity_reduction_insert_description45.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description45.TabIndex = 100
        Me.lblCavity_reduction_insert_description45.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id45
        '
        Me.lblCavity_reduction_insert_id45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id45.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id45.Name = "lblCavity_reduction_insert_id45"
        Me.lblCavity_reduction_insert_id45.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id45.TabIndex = 99
        Me.lblCavity_reduction_insert_id45.Text = "Insert ID"
        '
        'gpbCavity_reduction44
        '
        Me.gpbCavity_reduction44.Controls.Add(Me.lblCavity_reduction_insert_description44)
        Me.gpbCavity_reduction44.Controls.Add(Me.lblCavity_reduction_insert_id44)
        Me.gpbCavity_reduction44.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction44.Location = New System.Drawing.Point(318, 318)
        Me.gpbCavity_reduction44.Name = "gpbCavity_reduction44"
        Me.gpbCavity_reduction44.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction44.TabIndex = 137
        Me.gpbCavity_reduction44.TabStop = False
        Me.gpbCavity_reduction44.Text = "44"
        '
        'lblCavity_reduction_insert_description44
        '
        Me.lblCavity_reduction_insert_description44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description44.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description44.Name = "lblCavity_reduction_insert_description44"
        Me.lblCavity_reduction_insert_description44.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description44.TabIndex = 100
        Me.lblCavity_reduction_insert_description44.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id44
        '
        Me.lblCavity_reduction_insert_id44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id44.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id44.Name = "lblCavity_reduction_insert_id44"
        Me.lblCavity_reduction_insert_id44.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id44.TabIndex = 99
        Me.lblCavity_reduction_insert_id44.Text = "Insert ID"
        '
        'gpbCavity_reduction43
        '
        Me.gpbCavity_reduction43.Controls.Add(Me.lblCavity_reduction_insert_description43)
        Me.gpbCavity_reduction43.Controls.Add(Me.lblCavity_reduction_insert_id43)
        Me.gpbCavity_reduction43.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction43.Location = New System.Drawing.Point(214, 318)
        Me.gpbCavity_reduction43.Name = "gpbCavity_reduction43"
        Me.gpbCavity_reduction43.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction43.TabIndex = 136
        Me.gpbCavity_reduction43.TabStop = False
        Me.gpbCavity_reduction43.Text = "43"
        '
        'lblCavity_reduction_insert_description43
        '
        Me.lblCavity_reduction_insert_description43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description43.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description43.Name = "lblCavity_reduction_insert_description43"
        Me.lblCavity_reduction_insert_description43.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description43.TabIndex = 100
        Me.lblCavity_reduction_insert_description43.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id43
        '
        Me.lblCavity_reduction_insert_id43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id43.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id43.Name = "lblCavity_reduction_insert_id43"
        Me.lblCavity_reduction_insert_id43.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id43.TabIndex = 99
        Me.lblCavity_reduction_insert_id43.Text = "Insert ID"
        '
        'gpbCavity_reduction42
        '
        Me.gpbCavity_reduction42.Controls.Add(Me.lblCavity_reduction_insert_description42)
        Me.gpbCavity_reduction42.Controls.Add(Me.lblCavity_reduction_insert_id42)
        Me.gpbCavity_reduction42.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction42.Location = New System.Drawing.Point(110, 318)
        Me.gpbCavity_reduction42.Name = "gpbCavity_reduction42"
        Me.gpbCavity_reduction42.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction42.TabIndex = 135
        Me.gpbCavity_reduction42.TabStop = False
        Me.gpbCavity_reduction42.Text = "42"
        '
        'lblCavity_reduction_insert_description42
        '
        Me.lblCavity_reduction_insert_description42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description42.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description42.Name = "lblCavity_reduction_insert_description42"
        Me.lblCavity_reduction_insert_description42.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description42.TabIndex = 100
        Me.lblCavity_reduction_insert_description42.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id42
        '
        Me.lblCavity_reduction_insert_id42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id42.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id42.Name = "lblCavity_reduction_insert_id42"
        Me.lblCavity_reduction_insert_id42.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id42.TabIndex = 99
        Me.lblCavity_reduction_insert_id42.Text = "Insert ID"
        '
        'gpbCavity_reduction40
        '
        Me.gpbCavity_reduction40.Controls.Add(Me.lblCavity_reduction_insert_description40)
        Me.gpbCavity_reduction40.Controls.Add(Me.lblCavity_reduction_insert_id40)
        Me.gpbCavity_reduction40.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction40.Location = New System.Drawing.Point(734, 255)
        Me.gpbCavity_reduction40.Name = "gpbCavity_reduction40"
        Me.gpbCavity_reduction40.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction40.TabIndex = 134
        Me.gpbCavity_reduction40.TabStop = False
        Me.gpbCavity_reduction40.Text = "40"
        '
        'lblCavity_reduction_insert_description40
        '
        Me.lblCavity_reduction_insert_description40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description40.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description40.Name = "lblCavity_reduction_insert_description40"
        Me.lblCavity_reduction_insert_description40.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description40.TabIndex = 100
        Me.lblCavity_reduction_insert_description40.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id40
        '
        Me.lblCavity_reduction_insert_id40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id40.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id40.Name = "lblCavity_reduction_insert_id40"
        Me.lblCavity_reduction_insert_id40.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id40.TabIndex = 99
        Me.lblCavity_reduction_insert_id40.Text = "Insert ID"
        '
        'gpbCavity_reduction32
        '
        Me.gpbCavity_reduction32.Controls.Add(Me.lblCavity_reduction_insert_description32)
        Me.gpbCavity_reduction32.Controls.Add(Me.lblCavity_reduction_insert_id32)
        Me.gpbCavity_reduction32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction32.Location = New System.Drawing.Point(734, 193)
        Me.gpbCavity_reduction32.Name = "gpbCavity_reduction32"
        Me.gpbCavity_reduction32.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction32.TabIndex = 133
        Me.gpbCavity_reduction32.TabStop = False
        Me.gpbCavity_reduction32.Text = "32"
        '
        'lblCavity_reduction_insert_description32
        '
        Me.lblCavity_reduction_insert_description32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description32.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description32.Name = "lblCavity_reduction_insert_description32"
        Me.lblCavity_reduction_insert_description32.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description32.TabIndex = 100
        Me.lblCavity_reduction_insert_description32.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id32
        '
        Me.lblCavity_reduction_insert_id32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id32.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id32.Name = "lblCavity_reduction_insert_id32"
        Me.lblCavity_reduction_insert_id32.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id32.TabIndex = 99
        Me.lblCavity_reduction_insert_id32.Text = "Insert ID"
        '
        'gpbCavity_reduction39
        '
        Me.gpbCavity_reduction39.Controls.Add(Me.lblCavity_reduction_insert_description39)
        Me.gpbCavity_reduction39.Controls.Add(Me.lblCavity_reduction_insert_id39)
        Me.gpbCavity_reduction39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction39.Location = New System.Drawing.Point(630, 255)
        Me.gpbCavity_reduction39.Name = "gpbCavity_reduction39"
        Me.gpbCavity_reduction39.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction39.TabIndex = 132
        Me.gpbCavity_reduction39.TabStop = False
        Me.gpbCavity_reduction39.Text = "39"
        '
        'lblCavity_reduction_insert_description39
        '
        Me.lblCavity_reduction_insert_description39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description39.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description39.Name = "lblCavity_reduction_insert_description39"
        Me.lblCavity_reduction_insert_description39.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description39.TabIndex = 100
        Me.lblCavity_reduction_insert_description39.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id39
        '
        Me.lblCavity_reduction_insert_id39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id39.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id39.Name = "lblCavity_reduction_insert_id39"
        Me.lblCavity_reduction_insert_id39.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id39.TabIndex = 99
        Me.lblCavity_reduction_insert_id39.Text = "Insert ID"
        '
        'gpbCavity_reduction31
        '
        Me.gpbCavity_reduction31.Controls.Add(Me.lblCavity_reduction_insert_description31)
        Me.gpbCavity_reduction31.Controls.Add(Me.lblCavity_reduction_insert_id31)
        Me.gpbCavity_reduction31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction31.Location = New System.Drawing.Point(630, 193)
        Me.gpbCavity_reduction31.Name = "gpbCavity_reduction31"
        Me.gpbCavity_reduction31.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction31.TabIndex = 131
        Me.gpbCavity_reduction31.TabStop = False
        Me.gpbCavity_reduction31.Text = "31"
        '
        'lblCavity_reduction_insert_description31
        '
        Me.lblCavity_reduction_insert_description31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description31.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description31.Name = "lblCavity_reduction_insert_description31"
        Me.lblCavity_reduction_insert_description31.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description31.TabIndex = 100
        Me.lblCavity_reduction_insert_description31.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id31
        '
        Me.lblCavity_reduction_insert_id31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id31.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id31.Name = "lblCavity_reduction_insert_id31"
        Me.lblCavity_reduction_insert_id31.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id31.TabIndex = 99
        Me.lblCavity_reduction_insert_id31.Text = "Insert ID"
        '
        'gpbCavity_reduction38
        '
        Me.gpbCavity_reduction38.Controls.Add(Me.lblCavity_reduction_insert_description38)
        Me.gpbCavity_reduction38.Controls.Add(Me.lblCavity_reduction_insert_id38)
        Me.gpbCavity_reduction38.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction38.Location = New System.Drawing.Point(526, 255)
        Me.gpbCavity_reduction38.Name = "gpbCavity_reduction38"
        Me.gpbCavity_reduction38.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction38.TabIndex = 130
        Me.gpbCavity_reduction38.TabStop = False
        Me.gpbCavity_reduction38.Text = "38"
        '
        'lblCavity_reduction_insert_description38
        '
        Me.lblCavity_reduction_insert_description38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description38.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description38.Name = "lblCavity_reduction_insert_description38"
        Me.lblCavity_reduction_insert_description38.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description38.TabIndex = 100
        Me.lblCavity_reduction_insert_description38.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id38
        '
        Me.lblCavity_reduction_insert_id38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id38.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id38.Name = "lblCavity_reduction_insert_id38"
        Me.lblCavity_reduction_insert_id38.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id38.TabIndex = 99
        Me.lblCavity_reduction_insert_id38.Text = "Insert ID"
        '
        'gpbCavity_reduction37
        '
        Me.gpbCavity_reduction37.Controls.Add(Me.lblCavity_reduction_insert_description37)
        Me.gpbCavity_reduction37.Controls.Add(Me.lblCavity_reduction_insert_id37)
        Me.gpbCavity_reduction37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction37.Location = New System.Drawing.Point(422, 255)
        Me.gpbCavity_reduction37.Name = "gpbCavity_reduction37"
        Me.gpbCavity_reduction37.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction37.TabIndex = 129
        Me.gpbCavity_reduction37.TabStop = False
        Me.gpbCavity_reduction37.Text = "37"
        '
        'lblCavity_reduction_insert_description37
        '
        Me.lblCavity_reduction_insert_description37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description37.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description37.Name = "lblCavity_reduction_insert_description37"
        Me.lblCavity_reduction_insert_description37.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description37.TabIndex = 100
        Me.lblCavity_reduction_insert_description37.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id37
        '
        Me.lblCavity_reduction_insert_id37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id37.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id37.Name = "lblCavity_reduction_insert_id37"
        Me.lblCavity_reduction_insert_id37.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id37.TabIndex = 99
        Me.lblCavity_reduction_insert_id37.Text = "Insert ID"
        '
        'gpbCavity_reduction36
        '
        Me.gpbCavity_reduction36.Controls.Add(Me.lblCavity_reduction_insert_description36)
        Me.gpbCavity_reduction36.Controls.Add(Me.lblCavity_reduction_insert_id36)
        Me.gpbCavity_reduction36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction36.Location = New System.Drawing.Point(318, 255)
        Me.gpbCavity_reduction36.Name = "gpbCavity_reduction36"
        Me.gpbCavity_reduction36.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction36.TabIndex = 128
        Me.gpbCavity_reduction36.TabStop = False
        Me.gpbCavity_reduction36.Text = "36"
        '
        'lblCavity_reduction_insert_description36
        '
        Me.lblCavity_reduction_insert_description36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description36.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description36.Name = "lblCavity_reduction_insert_description36"
        Me.lblCavity_reduction_insert_description36.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description36.TabIndex = 100
        Me.lblCavity_reduction_insert_description36.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id36
        '
        Me.lblCavity_reduction_insert_id36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id36.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id36.Name = "lblCavity_reduction_insert_id36"
        Me.lblCavity_reduction_insert_id36.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id36.TabIndex = 99
        Me.lblCavity_reduction_insert_id36.Text = "Insert ID"
        '
        'gpbCavity_reduction35
        '
        Me.gpbCavity_reduction35.Controls.Add(Me.lblCavity_reduction_insert_description35)
        Me.gpbCavity_reduction35.Controls.Add(Me.lblCavity_reduction_insert_id35)
        Me.gpbCavity_reduction35.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction35.Location = New System.Drawing.Point(214, 255)
        Me.gpbCavity_reduction35.Name = "gpbCavity_reduction35"
        Me.gpbCavity_reduction35.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction35.TabIndex = 127
        Me.gpbCavity_reduction35.TabStop = False
        Me.gpbCavity_reduction35.Text = "35"
        '
        'lblCavity_reduction_insert_description35
        '
        Me.lblCavity_reduction_insert_description35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description35.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description35.Name = "lblCavity_reduction_insert_description35"
        Me.lblCavity_reduction_insert_description35.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description35.TabIndex = 100
        Me.lblCavity_reduction_insert_description35.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id35
        '
        Me.lblCavity_reduction_insert_id35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id35.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id35.Name = "lblCavity_reduction_insert_id35"
        Me.lblCavity_reduction_insert_id35.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id35.TabIndex = 99
        Me.lblCavity_reduction_insert_id35.Text = "Insert ID"
        '
        'gpbCavity_reduction34
        '
        Me.gpbCavity_reduction34.Controls.Add(Me.lblCavity_reduction_insert_description34)
        Me.gpbCavity_reduction34.Controls.Add(Me.lblCavity_reduction_insert_id34)
        Me.gpbCavity_reduction34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction34.Location = New System.Drawing.Point(110, 255)
        Me.gpbCavity_reduction34.Name = "gpbCavity_reduction34"
        Me.gpbCavity_reduction34.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction34.TabIndex = 126
        Me.gpbCavity_reduction34.TabStop = False
        Me.gpbCavity_reduction34.Text = "34"
        '
        'lblCavity_reduction_insert_description34
        '
        Me.lblCavity_reduction_insert_description34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description34.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description34.Name = "lblCavity_reduction_insert_description34"
        Me.lblCavity_reduction_insert_description34.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description34.TabIndex = 100
        Me.lblCavity_reduction_insert_description34.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id34
        '
        Me.lblCavity_reduction_insert_id34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id34.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id34.Name = "lblCavity_reduction_insert_id34"
        Me.lblCavity_reduction_insert_id34.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id34.TabIndex = 99
        Me.lblCavity_reduction_insert_id34.Text = "Insert ID"
        '
        'gpbCavity_reduction30
        '
        Me.gpbCavity_reduction30.Controls.Add(Me.lblCavity_reduction_insert_description30)
        Me.gpbCavity_reduction30.Controls.Add(Me.lblCavity_reduction_insert_id30)
        Me.gpbCavity_reduction30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction30.Location = New System.Drawing.Point(526, 193)
        Me.gpbCavity_reduction30.Name = "gpbCavity_reduction30"
        Me.gpbCavity_reduction30.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction30.TabIndex = 125
        Me.gpbCavity_reduction30.TabStop = False
        Me.gpbCavity_reduction30.Text = "30"
        '
        'lblCavity_reduction_insert_description30
        '
        Me.lblCavity_reduction_insert_description30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description30.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description30.Name = "lblCavity_reduction_insert_description30"
        Me.lblCavity_reduction_insert_description30.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description30.TabIndex = 100
        Me.lblCavity_reduction_insert_description30.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id30
        '
        Me.lblCavity_reduction_insert_id30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id30.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id30.Name = "lblCavity_reduction_insert_id30"
        Me.lblCavity_reduction_insert_id30.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id30.TabIndex = 99
        Me.lblCavity_reduction_insert_id30.Text = "Insert ID"
        '
        'gpbCavity_reduction29
        '
        Me.gpbCavity_reduction29.Controls.Add(Me.lblCavity_reduction_insert_description29)
        Me.gpbCavity_reduction29.Controls.Add(Me.lblCavity_reduction_insert_id29)
        Me.gpbCavity_reduction29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction29.Location = New System.Drawing.Point(422, 193)
        Me.gpbCavity_reduction29.Name = "gpbCavity_reduction29"
        Me.gpbCavity_reduction29.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction29.TabIndex = 124
        Me.gpbCavity_reduction29.TabStop = False
        Me.gpbCavity_reduction29.Text = "29"
        '
        'lblCavity_reduction_insert_description29
        '
        Me.lblCavity_reduction_insert_description29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description29.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description29.Name = "lblCavity_reduction_insert_description29"
        Me.lblCavity_reduction_insert_description29.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description29.TabIndex = 100
        Me.lblCavity_reduction_insert_description29.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id29
        '
        Me.lblCavity_reduction_insert_id29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id29.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id29.Name = "lblCavity_reduction_insert_id29"
        Me.lblCavity_reduction_insert_id29.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id29.TabIndex = 99
        Me.lblCavity_reduction_insert_id29.Text = "Insert ID"
        '
        'gpbCavity_reduction28
        '
        Me.gpbCavity_reduction28.Controls.Add(Me.lblCavity_reduction_insert_description28)
        Me.gpbCavity_reduction28.Controls.Add(Me.lblCavity_reduction_insert_id28)
        Me.gpbCavity_reduction28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction28.Location = New System.Drawing.Point(318, 193)
        Me.gpbCavity_reduction28.Name = "gpbCavity_reduction28"
        Me.gpbCavity_reduction28.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction28.TabIndex = 123
        Me.gpbCavity_reduction28.TabStop = False
        Me.gpbCavity_reduction28.Text = "28"
        '
        'lblCavity_reduction_insert_description28
        '
        Me.lblCavity_reduction_insert_description28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description28.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description28.Name = "lblCavity_reduction_insert_description28"
        Me.lblCavity_reduction_insert_description28.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description28.TabIndex = 100
        Me.lblCavity_reduction_insert_description28.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id28
        '
        Me.lblCavity_reduction_insert_id28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id28.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id28.Name = "lblCavity_reduction_insert_id28"
        Me.lblCavity_reduction_insert_id28.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id28.TabIndex = 99
        Me.lblCavity_reduction_insert_id28.Text = "Insert ID"
        '
        'gpbCavity_reduction27
        '
        Me.gpbCavity_reduction27.Controls.Add(Me.lblCavity_reduction_insert_description27)
        Me.gpbCavity_reduction27.Controls.Add(Me.lblCavity_reduction_insert_id27)
        Me.gpbCavity_reduction27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction27.Location = New System.Drawing.Point(214, 193)
        Me.gpbCavity_reduction27.Name = "gpbCavity_reduction27"
        Me.gpbCavity_reduction27.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction27.TabIndex = 122
        Me.gpbCavity_reduction27.TabStop = False
        Me.gpbCavity_reduction27.Text = "27"
        '
        'lblCavity_reduction_insert_description27
        '
        Me.lblCavity_reduction_insert_description27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description27.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description27.Name = "lblCavity_reduction_insert_description27"
        Me.lblCavity_reduction_insert_description27.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description27.TabIndex = 100
        Me.lblCavity_reduction_insert_description27.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id27
        '
        Me.lblCavity_reduction_insert_id27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id27.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id27.Name = "lblCavity_reduction_insert_id27"
        Me.lblCavity_reduction_insert_id27.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id27.TabIndex = 99
        Me.lblCavity_reduction_insert_id27.Text = "Insert ID"
        '
        'gpbCavity_reduction26
        '
        Me.gpbCavity_reduction26.Controls.Add(Me.lblCavity_reduction_insert_description26)
        Me.gpbCavity_reduction26.Controls.Add(Me.lblCavity_reduction_insert_id26)
        Me.gpbCavity_reduction26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction26.Location = New System.Drawing.Point(110, 193)
        Me.gpbCavity_reduction26.Name = "gpbCavity_reduction26"
        Me.gpbCavity_reduction26.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction26.TabIndex = 121
        Me.gpbCavity_reduction26.TabStop = False
        Me.gpbCavity_reduction26.Text = "26"
        '
        'lblCavity_reduction_insert_description26
        '
        Me.lblCavity_reduction_insert_description26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description26.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description26.Name = "lblCavity_reduction_insert_description26"
        Me.lblCavity_reduction_insert_description26.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description26.TabIndex = 100
        Me.lblCavity_reduction_insert_description26.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id26
        '
        Me.lblCavity_reduction_insert_id26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id26.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id26.Name = "lblCavity_reduction_insert_id26"
        Me.lblCavity_reduction_insert_id26.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id26.TabIndex = 99
        Me.lblCavity_reduction_insert_id26.Text = "Insert ID"
        '
        'gpbCavity_reduction24
        '
        Me.gpbCavity_reduction24.Controls.Add(Me.lblCavity_reduction_insert_description24)
        Me.gpbCavity_reduction24.Controls.Add(Me.lblCavity_reduction_insert_id24)
        Me.gpbCavity_reduction24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction24.Location = New System.Drawing.Point(734, 131)
        Me.gpbCavity_reduction24.Name = "gpbCavity_reduction24"
        Me.gpbCavity_reduction24.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction24.TabIndex = 120
        Me.gpbCavity_reduction24.TabStop = False
        Me.gpbCavity_reduction24.Text = "24"
        '
        'lblCavity_reduction_insert_description24
        '
        Me.lblCavity_reduction_insert_description24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description24.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description24.Name = "lblCavity_reduction_insert_description24"
        Me.lblCavity_reduction_insert_description24.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description24.TabIndex = 100
        Me.lblCavity_reduction_insert_description24.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id24
        '
        Me.lblCavity_reduction_insert_id24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id24.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id24.Name = "lblCavity_reduction_insert_id24"
        Me.lblCavity_reduction_insert_id24.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id24.TabIndex = 99
        Me.lblCavity_reduction_insert_id24.Text = "Insert ID"
        '
        'gpbCavity_reduction23
        '
        Me.gpbCavity_reduction23.Controls.Add(Me.lblCavity_reduction_insert_description23)
        Me.gpbCavity_reduction23.Controls.Add(Me.lblCavity_reduction_insert_id23)
        Me.gpbCavity_reduction23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction23.Location = New System.Drawing.Point(630, 131)
        Me.gpbCavity_reduction23.Name = "gpbCavity_reduction23"
        Me.gpbCavity_reduction23.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction23.TabIndex = 119
        Me.gpbCavity_reduction23.TabStop = False
        Me.gpbCavity_reduction23.Text = "23"
        '
        'lblCavity_reduction_insert_description23
        '
        Me.lblCavity_reduction_insert_description23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description23.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description23.Name = "lblCavity_reduction_insert_description23"
        Me.lblCavity_reduction_insert_description23.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description23.TabIndex = 100
        Me.lblCavity_reduction_insert_description23.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id23
        '
        Me.lblCavity_reduction_insert_id23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id23.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id23.Name = "lblCavity_reduction_insert_id23"
        Me.lblCavity_reduction_insert_id23.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id23.TabIndex = 99
        Me.lblCavity_reduction_insert_id23.Text = "Insert ID"
        '
        'gpbCavity_reduction22
        '
        Me.gpbCavity_reduction22.Controls.Add(Me.lblCavity_reduction_insert_description22)
        Me.gpbCavity_reduction22.Controls.Add(Me.lblCavity_reduction_insert_id22)
        Me.gpbCavity_reduction22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction22.Location = New System.Drawing.Point(526, 131)
        Me.gpbCavity_reduction22.Name = "gpbCavity_reduction22"
        Me.gpbCavity_reduction22.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction22.TabIndex = 118
        Me.gpbCavity_reduction22.TabStop = False
        Me.gpbCavity_reduction22.Text = "22"
        '
        'lblCavity_reduction_insert_description22
        '
        Me.lblCavity_reduction_insert_description22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description22.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description22.Name = "lblCavity_reduction_insert_description22"
        Me.lblCavity_reduction_insert_description22.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description22.TabIndex = 100
        Me.lblCavity_reduction_insert_description22.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id22
        '
        Me.lblCavity_reduction_insert_id22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id22.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id22.Name = "lblCavity_reduction_insert_id22"
        Me.lblCavity_reduction_insert_id22.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id22.TabIndex = 99
        Me.lblCavity_reduction_insert_id22.Text = "Insert ID"
        '
        'gpbCavity_reduction21
        '
        Me.gpbCavity_reduction21.Controls.Add(Me.lblCavity_reduction_insert_description21)
        Me.gpbCavity_reduction21.Controls.Add(Me.lblCavity_reduction_insert_id21)
        Me.gpbCavity_reduction21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction21.Location = New System.Drawing.Point(422, 131)
        Me.gpbCavity_reduction21.Name = "gpbCavity_reduction21"
        Me.gpbCavity_reduction21.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction21.TabIndex = 117
        Me.gpbCavity_reduction21.TabStop = False
        Me.gpbCavity_reduction21.Text = "21"
        '
        'lblCavity_reduction_insert_description21
        '
        Me.lblCavity_reduction_insert_description21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description21.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description21.Name = "lblCavity_reduction_insert_description21"
        Me.lblCavity_reduction_insert_description21.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description21.TabIndex = 100
        Me.lblCavity_reduction_insert_description21.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id21
        '
        Me.lblCavity_reduction_insert_id21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id21.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id21.Name = "lblCavity_reduction_insert_id21"
        Me.lblCavity_reduction_insert_id21.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id21.TabIndex = 99
        Me.lblCavity_reduction_insert_id21.Text = "Insert ID"
        '
        'gpbCavity_reduction20
        '
        Me.gpbCavity_reduction20.Controls.Add(Me.lblCavity_reduction_insert_description20)
        Me.gpbCavity_reduction20.Controls.Add(Me.lblCavity_reduction_insert_id20)
        Me.gpbCavity_reduction20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction20.Location = New System.Drawing.Point(318, 131)
        Me.gpbCavity_reduction20.Name = "gpbCavity_reduction20"
        Me.gpbCavity_reduction20.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction20.TabIndex = 116
        Me.gpbCavity_reduction20.TabStop = False
        Me.gpbCavity_reduction20.Text = "20"
        '
        'lblCavity_reduction_insert_description20
        '
        Me.lblCavity_reduction_insert_description20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description20.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description20.Name = "lblCavity_reduction_insert_description20"
        Me.lblCavity_reduction_insert_description20.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description20.TabIndex = 100
        Me.lblCavity_reduction_insert_description20.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id20
        '
        Me.lblCavity_reduction_insert_id20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id20.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id20.Name = "lblCavity_reduction_insert_id20"
        Me.lblCavity_reduction_insert_id20.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id20.TabIndex = 99
        Me.lblCavity_reduction_insert_id20.Text = "Insert ID"
        '
        'gpbCavity_reduction19
        '
        Me.gpbCavity_reduction19.Controls.Add(Me.lblCavity_reduction_insert_description19)
        Me.gpbCavity_reduction19.Controls.Add(Me.lblCavity_reduction_insert_id19)
        Me.gpbCavity_reduction19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction19.Location = New System.Drawing.Point(214, 131)
        Me.gpbCavity_reduction19.Name = "gpbCavity_reduction19"
        Me.gpbCavity_reduction19.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction19.TabIndex = 115
        Me.gpbCavity_reduction19.TabStop = False
        Me.gpbCavity_reduction19.Text = "19"
        '
        'lblCavity_reduction_insert_description19
        '
        Me.lblCavity_reduction_insert_description19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description19.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description19.Name = "lblCavity_reduction_insert_description19"
        Me.lblCavity_reduction_insert_description19.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description19.TabIndex = 100
        Me.lblCavity_reduction_insert_description19.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id19
        '
        Me.lblCavity_reduction_insert_id19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id19.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id19.Name = "lblCavity_reduction_insert_id19"
        Me.lblCavity_reduction_insert_id19.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id19.TabIndex = 99
        Me.lblCavity_reduction_insert_id19.Text = "Insert ID"
        '
        'gpbCavity_reduction18
        '
        Me.gpbCavity_reduction18.Controls.Add(Me.lblCavity_reduction_insert_description18)
        Me.gpbCavity_reduction18.Controls.Add(Me.lblCavity_reduction_insert_id18)
        Me.gpbCavity_reduction18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction18.Location = New System.Drawing.Point(110, 131)
        Me.gpbCavity_reduction18.Name = "gpbCavity_reduction18"
        Me.gpbCavity_reduction18.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction18.TabIndex = 114
        Me.gpbCavity_reduction18.TabStop = False
        Me.gpbCavity_reduction18.Text = "18"
        '
        'lblCavity_reduction_insert_description18
        '
        Me.lblCavity_reduction_insert_description18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description18.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description18.Name = "lblCavity_reduction_insert_description18"
        Me.lblCavity_reduction_insert_description18.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description18.TabIndex = 100
        Me.lblCavity_reduction_insert_description18.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id18
        '
        Me.lblCavity_reduction_insert_id18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id18.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id18.Name = "lblCavity_reduction_insert_id18"
        Me.lblCavity_reduction_insert_id18.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id18.TabIndex = 99
        Me.lblCavity_reduction_insert_id18.Text = "Insert ID"
        '
        'gpbCavity_reduction16
        '
        Me.gpbCavity_reduction16.Controls.Add(Me.lblCavity_reduction_insert_description16)
        Me.gpbCavity_reduction16.Controls.Add(Me.lblCavity_reduction_insert_id16)
        Me.gpbCavity_reduction16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction16.Location = New System.Drawing.Point(734, 69)
        Me.gpbCavity_reduction16.Name = "gpbCavity_reduction16"
        Me.gpbCavity_reduction16.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction16.TabIndex = 113
        Me.gpbCavity_reduction16.TabStop = False
        Me.gpbCavity_reduction16.Text = "16"
        '
        'lblCavity_reduction_insert_description16
        '
        Me.lblCavity_reduction_insert_description16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description16.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description16.Name = "lblCavity_reduction_insert_description16"
        Me.lblCavity_reduction_insert_description16.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description16.TabIndex = 100
        Me.lblCavity_reduction_insert_description16.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id16
        '
        Me.lblCavity_reduction_insert_id16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id16.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id16.Name = "lblCavity_reduction_insert_id16"
        Me.lblCavity_reduction_insert_id16.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id16.TabIndex = 99
        Me.lblCavity_reduction_insert_id16.Text = "Insert ID"
        '
        'gpbCavity_reduction15
        '
        Me.gpbCavity_reduction15.Controls.Add(Me.lblCavity_reduction_insert_description15)
        Me.gpbCavity_reduction15.Controls.Add(Me.lblCavity_reduction_insert_id15)
        Me.gpbCavity_reduction15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction15.Location = New System.Drawing.Point(630, 69)
        Me.gpbCavity_reduction15.Name = "gpbCavity_reduction15"
        Me.gpbCavity_reduction15.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction15.TabIndex = 112
        Me.gpbCavity_reduction15.TabStop = False
        Me.gpbCavity_reduction15.Text = "15"
        '
        'lblCavity_reduction_insert_description15
        '
        Me.lblCavity_reduction_insert_description15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description15.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description15.Name = "lblCavity_reduction_insert_description15"
        Me.lblCavity_reduction_insert_description15.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description15.TabIndex = 100
        Me.lblCavity_reduction_insert_description15.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id15
        '
        Me.lblCavity_reduction_insert_id15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id15.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id15.Name = "lblCavity_reduction_insert_id15"
        Me.lblCavity_reduction_insert_id15.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id15.TabIndex = 99
        Me.lblCavity_reduction_insert_id15.Text = "Insert ID"
        '
        'gpbCavity_reduction14
        '
        Me.gpbCavity_reduction14.Controls.Add(Me.lblCavity_reduction_insert_description14)
        Me.gpbCavity_reduction14.Controls.Add(Me.lblCavity_reduction_insert_id14)
        Me.gpbCavity_reduction14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction14.Location = New System.Drawing.Point(526, 69)
        Me.gpbCavity_reduction14.Name = "gpbCavity_reduction14"
        Me.gpbCavity_reduction14.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction14.TabIndex = 111
        Me.gpbCavity_reduction14.TabStop = False
        Me.gpbCavity_reduction14.Text = "14"
        '
        'lblCavity_reduction_insert_description14
        '
        Me.lblCavity_reduction_insert_description14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description14.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description14.Name = "lblCavity_reduction_insert_description14"
        Me.lblCavity_reduction_insert_description14.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description14.TabIndex = 100
        Me.lblCavity_reduction_insert_description14.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id14
        '
        Me.lblCavity_reduction_insert_id14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id14.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id14.Name = "lblCavity_reduction_insert_id14"
        Me.lblCavity_reduction_insert_id14.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id14.TabIndex = 99
        Me.lblCavity_reduction_insert_id14.Text = "Insert ID"
        '
        'gpbCavity_reduction12
        '
        Me.gpbCavity_reduction12.Controls.Add(Me.lblCavity_reduction_insert_description12)
        Me.gpbCavity_reduction12.Controls.Add(Me.lblCavity_reduction_insert_id12)
        Me.gpbCavity_reduction12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction12.Location = New System.Drawing.Point(318, 69)
        Me.gpbCavity_reduction12.Name = "gpbCavity_reduction12"
        Me.gpbCavity_reduction12.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction12.TabIndex = 101
        Me.gpbCavity_reduction12.TabStop = False
        Me.gpbCavity_reduction12.Text = "12"
        '
        'lblCavity_reduction_insert_description12
        '
        Me.lblCavity_reduction_insert_description12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description12.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description12.Name = "lblCavity_reduction_insert_description12"
        Me.lblCavity_reduction_insert_description12.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description12.TabIndex = 100
        Me.lblCavity_reduction_insert_description12.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id12
        '
        Me.lblCavity_reduction_insert_id12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id12.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id12.Name = "lblCavity_reduction_insert_id12"
        Me.lblCavity_reduction_insert_id12.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id12.TabIndex = 99
        Me.lblCavity_reduction_insert_id12.Text = "Insert ID"
        '
        'gpbCavity_reduction13
        '
        Me.gpbCavity_reduction13.Controls.Add(Me.lblCavity_reduction_insert_description13)
        Me.gpbCavity_reduction13.Controls.Add(Me.lblCavity_reduction_insert_id13)
        Me.gpbCavity_reduction13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction13.Location = New System.Drawing.Point(422, 69)
        Me.gpbCavity_reduction13.Name = "gpbCavity_reduction13"
        Me.gpbCavity_reduction13.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction13.TabIndex = 110
        Me.gpbCavity_reduction13.TabStop = False
        Me.gpbCavity_reduction13.Text = "13"
        '
        'lblCavity_reduction_insert_description13
        '
        Me.lblCavity_reduction_insert_description13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description13.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description13.Name = "lblCavity_reduction_insert_description13"
        Me.lblCavity_reduction_insert_description13.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description13.TabIndex = 100
        Me.lblCavity_reduction_insert_description13.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id13
        '
        Me.lblCavity_reduction_insert_id13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id13.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id13.Name = "lblCavity_reduction_insert_id13"
        Me.lblCavity_reduction_insert_id13.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id13.TabIndex = 99
        Me.lblCavity_reduction_insert_id13.Text = "Insert ID"
        '
        'gpbCavity_reduction11
        '
        Me.gpbCavity_reduction11.Controls.Add(Me.lblCavity_reduction_insert_description11)
        Me.gpbCavity_reduction11.Controls.Add(Me.lblCavity_reduction_insert_id11)
        Me.gpbCavity_reduction11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction11.Location = New System.Drawing.Point(214, 69)
        Me.gpbCavity_reduction11.Name = "gpbCavity_reduction11"
        Me.gpbCavity_reduction11.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction11.TabIndex = 109
        Me.gpbCavity_reduction11.TabStop = False
        Me.gpbCavity_reduction11.Text = "11"
        '
        'lblCavity_reduction_insert_description11
        '
        Me.lblCavity_reduction_insert_description11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description11.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description11.Name = "lblCavity_reduction_insert_description11"
        Me.lblCavity_reduction_insert_description11.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description11.TabIndex = 100
        Me.lblCavity_reduction_insert_description11.Text = "Insert desc1"
        '
        'lblCavity_reduction_insert_id11
        '
        Me.lblCavity_reduction_insert_id11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id11.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id11.Name = "lblCavity_reduction_insert_id11"
        Me.lblCavity_reduction_insert_id11.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id11.TabIndex = 99
        Me.lblCavity_reduction_insert_id11.Text = "Insert ID"
        '
        'gpbCavity_reduction10
        '
        Me.gpbCavity_reduction10.Controls.Add(Me.lblCavity_reduction_insert_description10)
        Me.gpbCavity_reduction10.Controls.Add(Me.lblCavity_reduction_insert_id10)
        Me.gpbCavity_reduction10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction10.Location = New System.Drawing.Point(110, 69)
        Me.gpbCavity_reduction10.Name = "gpbCavity_reduction10"
        Me.gpbCavity_reduction10.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction10.TabIndex = 108
        Me.gpbCavity_reduction10.TabStop = False
        Me.gpbCavity_reduction10.Text = "10"
        '
        'lblCavity_reduction_insert_description10
        '
        Me.lblCavity_reduction_insert_description10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description10.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description10.Name = "lblCavity_reduction_insert_description10"
        Me.lblCavity_reduction_insert_description10.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description10.TabIndex = 100
        Me.lblCavity_reduction_insert_description10.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id10
        '
        Me.lblCavity_reduction_insert_id10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id10.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id10.Name = "lblCavity_reduction_insert_id10"
        Me.lblCavity_reduction_insert_id10.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id10.TabIndex = 99
        Me.lblCavity_reduction_insert_id10.Text = "Insert ID"
        '
        'gpbCavity_reduction8
        '
        Me.gpbCavity_reduction8.Controls.Add(Me.lblCavity_reduction_insert_description8)
        Me.gpbCavity_reduction8.Controls.Add(Me.lblCavity_reduction_insert_id8)
        Me.gpbCavity_reduction8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction8.Location = New System.Drawing.Point(734, 7)
        Me.gpbCavity_reduction8.Name = "gpbCavity_reduction8"
        Me.gpbCavity_reduction8.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction8.TabIndex = 107
        Me.gpbCavity_reduction8.TabStop = False
        Me.gpbCavity_reduction8.Text = "8"
        '
        'lblCavity_reduction_insert_description8
        '
        Me.lblCavity_reduction_insert_description8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description8.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description8.Name = "lblCavity_reduction_insert_description8"
        Me.lblCavity_reduction_insert_description8.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description8.TabIndex = 100
        Me.lblCavity_reduction_insert_description8.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id8
        '
        Me.lblCavity_reduction_insert_id8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id8.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id8.Name = "lblCavity_reduction_insert_id8"
        Me.lblCavity_reduction_insert_id8.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id8.TabIndex = 99
        Me.lblCavity_reduction_insert_id8.Text = "Insert ID"
        '
        'gpbCavity_reduction65
        '
        Me.gpbCavity_reduction65.Controls.Add(Me.lblCavity_reduction_insert_description65)
        Me.gpbCavity_reduction65.Controls.Add(Me.lblCavity_reduction_insert_id65)
        Me.gpbCavity_reduction65.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction65.Location = New System.Drawing.Point(6, 507)
        Me.gpbCavity_reduction65.Name = "gpbCavity_reduction65"
        Me.gpbCavity_reduction65.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction65.TabIndex = 106
        Me.gpbCavity_reduction65.TabStop = False
        Me.gpbCavity_reduction65.Text = "65"
        '
        'lblCavity_reduction_insert_description65
        '
        Me.lblCavity_reduction_insert_description65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description65.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description65.Name = "lblCavity_reduction_insert_description65"
        Me.lblCavity_reduction_insert_description65.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description65.TabIndex = 100
        Me.lblCavity_reduction_insert_description65.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id65
        '
        Me.lblCavity_reduction_insert_id65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id65.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id65.Name = "lblCavity_reduction_insert_id65"
        Me.lblCavity_reduction_insert_id65.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id65.TabIndex = 99
        Me.lblCavity_reduction_insert_id65.Text = "Insert ID"
        '
        'gpbCavity_reduction49
        '
        Me.gpbCavity_reduction49.Controls.Add(Me.lblCavity_reduction_insert_description49)
        Me.gpbCavity_reduction49.Controls.Add(Me.lblCavity_reduction_insert_id49)
        Me.gpbCavity_reduction49.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction49.Location = New System.Drawing.Point(6, 381)
        Me.gpbCavity_reduction49.Name = "gpbCavity_reduction49"
        Me.gpbCavity_reduction49.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction49.TabIndex = 101
        Me.gpbCavity_reduction49.TabStop = False
        Me.gpbCavity_reduction49.Text = "49"
        '
        'lblCavity_reduction_insert_description49
        '
        Me.lblCavity_reduction_insert_description49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description49.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description49.Name = "lblCavity_reduction_insert_description49"
        Me.lblCavity_reduction_insert_description49.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description49.TabIndex = 100
        Me.lblCavity_reduction_insert_description49.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id49
        '
        Me.lblCavity_reduction_insert_id49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id49.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id49.Name = "lblCavity_reduction_insert_id49"
        Me.lblCavity_reduction_insert_id49.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id49.TabIndex = 99
        Me.lblCavity_reduction_insert_id49.Text = "Insert ID"
        '
        'gpbCavity_reduction57
        '
        Me.gpbCavity_reduction57.Controls.Add(Me.lblCavity_reduction_insert_description57)
        Me.gpbCavity_reduction57.Controls.Add(Me.lblCavity_reduction_insert_id57)
        Me.gpbCavity_reduction57.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction57.Location = New System.Drawing.Point(6, 445)
        Me.gpbCavity_reduction57.Name = "gpbCavity_reduction57"
        Me.gpbCavity_reduction57.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction57.TabIndex = 105
        Me.gpbCavity_reduction57.TabStop = False
        Me.gpbCavity_reduction57.Text = "57"
        '
        'lblCavity_reduction_insert_description57
        '
        Me.lblCavity_reduction_insert_description57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description57.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description57.Name = "lblCavity_reduction_insert_description57"
        Me.lblCavity_reduction_insert_description57.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description57.TabIndex = 100
        Me.lblCavity_reduction_insert_description57.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id57
        '
        Me.lblCavity_reduction_insert_id57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id57.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id57.Name = "lblCavity_reduction_insert_id57"
        Me.lblCavity_reduction_insert_id57.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id57.TabIndex = 99
        Me.lblCavity_reduction_insert_id57.Text = "Insert ID"
        '
        'gpbCavity_reduction33
        '
        Me.gpbCavity_reduction33.Controls.Add(Me.lblCavity_reduction_insert_description33)
        Me.gpbCavity_reduction33.Controls.Add(Me.lblCavity_reduction_insert_id33)
        Me.gpbCavity_reduction33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction33.Location = New System.Drawing.Point(6, 255)
        Me.gpbCavity_reduction33.Name = "gpbCavity_reduction33"
        Me.gpbCavity_reduction33.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction33.TabIndex = 101
        Me.gpbCavity_reduction33.TabStop = False
        Me.gpbCavity_reduction33.Text = "33"
        '
        'lblCavity_reduction_insert_description33
        '
        Me.lblCavity_reduction_insert_description33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description33.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description33.Name = "lblCavity_reduction_insert_description33"
        Me.lblCavity_reduction_insert_description33.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description33.TabIndex = 100
        Me.lblCavity_reduction_insert_description33.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id33
        '
        Me.lblCavity_reduction_insert_id33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id33.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id33.Name = "lblCavity_reduction_insert_id33"
        Me.lblCavity_reduction_insert_id33.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id33.TabIndex = 99
        Me.lblCavity_reduction_insert_id33.Text = "Insert ID"
        '
        'gpbCavity_reduction25
        '
        Me.gpbCavity_reduction25.Controls.Add(Me.lblCavity_reduction_insert_description25)
        Me.gpbCavity_reduction25.Controls.Add(Me.lblCavity_reduction_insert_id25)
        Me.gpbCavity_reduction25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction25.Location = New System.Drawing.Point(6, 193)
        Me.gpbCavity_reduction25.Name = "gpbCavity_reduction25"
        Me.gpbCavity_reduction25.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction25.TabIndex = 101
        Me.gpbCavity_reduction25.TabStop = False
        Me.gpbCavity_reduction25.Text = "25"
        '
        'lblCavity_reduction_insert_description25
        '
        Me.lblCavity_reduction_insert_description25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description25.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description25.Name = "lblCavity_reduction_insert_description25"
        Me.lblCavity_reduction_insert_description25.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description25.TabIndex = 100
        Me.lblCavity_reduction_insert_description25.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id25
        '
        Me.lblCavity_reduction_insert_id25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id25.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id25.Name = "lblCavity_reduction_insert_id25"
        Me.lblCavity_reduction_insert_id25.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id25.TabIndex = 99
        Me.lblCavity_reduction_insert_id25.Text = "Insert ID"
        '
        'gpbCavity_reduction41
        '
        Me.gpbCavity_reduction41.Controls.Add(Me.lblCavity_reduction_insert_description41)
        Me.gpbCavity_reduction41.Controls.Add(Me.lblCavity_reduction_insert_id41)
        Me.gpbCavity_reduction41.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction41.Location = New System.Drawing.Point(6, 318)
        Me.gpbCavity_reduction41.Name = "gpbCavity_reduction41"
        Me.gpbCavity_reduction41.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction41.TabIndex = 104
        Me.gpbCavity_reduction41.TabStop = False
        Me.gpbCavity_reduction41.Text = "41"
        '
        'lblCavity_reduction_insert_description41
        '
        Me.lblCavity_reduction_insert_description41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description41.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description41.Name = "lblCavity_reduction_insert_description41"
        Me.lblCavity_reduction_insert_description41.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description41.TabIndex = 100
        Me.lblCavity_reduction_insert_description41.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id41
        '
        Me.lblCavity_reduction_insert_id41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id41.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id41.Name = "lblCavity_reduction_insert_id41"
        Me.lblCavity_reduction_insert_id41.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id41.TabIndex = 99
        Me.lblCavity_reduction_insert_id41.Text = "Insert ID"
        '
        'gpbCavity_reduction17
        '
        Me.gpbCavity_reduction17.Controls.Add(Me.lblCavity_reduction_insert_description17)
        Me.gpbCavity_reduction17.Controls.Add(Me.lblCavity_reduction_insert_id17)
        Me.gpbCavity_reduction17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction17.Location = New System.Drawing.Point(6, 131)
        Me.gpbCavity_reduction17.Name = "gpbCavity_reduction17"
        Me.gpbCavity_reduction17.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction17.TabIndex = 103
        Me.gpbCavity_reduction17.TabStop = False
        Me.gpbCavity_reduction17.Text = "17"
        '
        'lblCavity_reduction_insert_description17
        '
        Me.lblCavity_reduction_insert_description17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description17.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description17.Name = "lblCavity_reduction_insert_description17"
        Me.lblCavity_reduction_insert_description17.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description17.TabIndex = 100
        Me.lblCavity_reduction_insert_description17.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id17
        '
        Me.lblCavity_reduction_insert_id17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id17.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id17.Name = "lblCavity_reduction_insert_id17"
        Me.lblCavity_reduction_insert_id17.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id17.TabIndex = 99
        Me.lblCavity_reduction_insert_id17.Text = "Insert ID"
        '
        'gpbCavity_reduction9
        '
        Me.gpbCavity_reduction9.Controls.Add(Me.lblCavity_reduction_insert_description9)
        Me.gpbCavity_reduction9.Controls.Add(Me.lblCavity_reduction_insert_id9)
        Me.gpbCavity_reduction9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction9.Location = New System.Drawing.Point(6, 69)
        Me.gpbCavity_reduction9.Name = "gpbCavity_reduction9"
        Me.gpbCavity_reduction9.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction9.TabIndex = 102
        Me.gpbCavity_reduction9.TabStop = False
        Me.gpbCavity_reduction9.Text = "9"
        '
        'lblCavity_reduction_insert_description9
        '
        Me.lblCavity_reduction_insert_description9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description9.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description9.Name = "lblCavity_reduction_insert_description9"
        Me.lblCavity_reduction_insert_description9.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description9.TabIndex = 100
        Me.lblCavity_reduction_insert_description9.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id9
        '
        Me.lblCavity_reduction_insert_id9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id9.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id9.Name = "lblCavity_reduction_insert_id9"
        Me.lblCavity_reduction_insert_id9.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id9.TabIndex = 99
        Me.lblCavity_reduction_insert_id9.Text = "Insert ID"
        '
        'gpbCavity_reduction7
        '
        Me.gpbCavity_reduction7.Controls.Add(Me.lblCavity_reduction_insert_description7)
        Me.gpbCavity_reduction7.Controls.Add(Me.lblCavity_reduction_insert_id7)
        Me.gpbCavity_reduction7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction7.Location = New System.Drawing.Point(630, 7)
        Me.gpbCavity_reduction7.Name = "gpbCavity_reduction7"
        Me.gpbCavity_reduction7.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction7.TabIndex = 101
        Me.gpbCavity_reduction7.TabStop = False
        Me.gpbCavity_reduction7.Text = "7"
        '
        'lblCavity_reduction_insert_description7
        '
        Me.lblCavity_reduction_insert_description7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description7.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description7.Name = "lblCavity_reduction_insert_description7"
        Me.lblCavity_reduction_insert_description7.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description7.TabIndex = 100
        Me.lblCavity_reduction_insert_description7.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id7
        '
        Me.lblCavity_reduction_insert_id7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id7.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id7.Name = "lblCavity_reduction_insert_id7"
        Me.lblCavity_reduction_insert_id7.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id7.TabIndex = 99
        Me.lblCavity_reduction_insert_id7.Text = "Insert ID"
        '
        'gpbCavity_reduction6
        '
        Me.gpbCavity_reduction6.Controls.Add(Me.lblCavity_reduction_insert_description6)
        Me.gpbCavity_reduction6.Controls.Add(Me.lblCavity_reduction_insert_id6)
        Me.gpbCavity_reduction6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction6.Location = New System.Drawing.Point(526, 7)
        Me.gpbCavity_reduction6.Name = "gpbCavity_reduction6"
        Me.gpbCavity_reduction6.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction6.TabIndex = 101
        Me.gpbCavity_reduction6.TabStop = False
        Me.gpbCavity_reduction6.Text = "6"
        '
        'lblCavity_reduction_insert_description6
        '
        Me.lblCavity_reduction_insert_description6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description6.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description6.Name = "lblCavity_reduction_insert_description6"
        Me.lblCavity_reduction_insert_description6.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description6.TabIndex = 100
        Me.lblCavity_reduction_insert_description6.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id6
        '
        Me.lblCavity_reduction_insert_id6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id6.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id6.Name = "lblCavity_reduction_insert_id6"
        Me.lblCavity_reduction_insert_id6.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id6.TabIndex = 99
        Me.lblCavity_reduction_insert_id6.Text = "Insert ID"
        '
        'gpbCavity_reduction5
        '
        Me.gpbCavity_reduction5.Controls.Add(Me.lblCavity_reduction_insert_description5)
        Me.gpbCavity_reduction5.Controls.Add(Me.lblCavity_reduction_insert_id5)
        Me.gpbCavity_reduction5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction5.Location = New System.Drawing.Point(422, 7)
        Me.gpbCavity_reduction5.Name = "gpbCavity_reduction5"
        Me.gpbCavity_reduction5.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction5.TabIndex = 101
        Me.gpbCavity_reduction5.TabStop = False
        Me.gpbCavity_reduction5.Text = "5"
        '
        'lblCavity_reduction_insert_description5
        '
        Me.lblCavity_reduction_insert_description5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description5.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description5.Name = "lblCavity_reduction_insert_description5"
        Me.lblCavity_reduction_insert_description5.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description5.TabIndex = 100
        Me.lblCavity_reduction_insert_description5.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id5
        '
        Me.lblCavity_reduction_insert_id5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id5.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id5.Name = "lblCavity_reduction_insert_id5"
        Me.lblCavity_reduction_insert_id5.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id5.TabIndex = 99
        Me.lblCavity_reduction_insert_id5.Text = "Insert ID"
        '
        'gpbCavity_reduction3
        '
        Me.gpbCavity_reduction3.Controls.Add(Me.lblCavity_reduction_insert_description3)
        Me.gpbCavity_reduction3.Controls.Add(Me.lblCavity_reduction_insert_id3)
        Me.gpbCavity_reduction3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction3.Location = New System.Drawing.Point(214, 7)
        Me.gpbCavity_reduction3.Name = "gpbCavity_reduction3"
        Me.gpbCavity_reduction3.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction3.TabIndex = 101
        Me.gpbCavity_reduction3.TabStop = False
        Me.gpbCavity_reduction3.Text = "3"
        '
        'lblCavity_reduction_insert_description3
        '
        Me.lblCavity_reduction_insert_description3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description3.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description3.Name = "lblCavity_reduction_insert_description3"
        Me.lblCavity_reduction_insert_description3.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description3.TabIndex = 100
        Me.lblCavity_reduction_insert_description3.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id3
        '
        Me.lblCavity_reduction_insert_id3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id3.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id3.Name = "lblCavity_reduction_insert_id3"
        Me.lblCavity_reduction_insert_id3.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id3.TabIndex = 99
        Me.lblCavity_reduction_insert_id3.Text = "Insert ID"
        '
        'gpbCavity_reduction2
        '
        Me.gpbCavity_reduction2.Controls.Add(Me.lblCavity_reduction_insert_description2)
        Me.gpbCavity_reduction2.Controls.Add(Me.lblCavity_reduction_insert_id2)
        Me.gpbCavity_reduction2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction2.Location = New System.Drawing.Point(110, 7)
        Me.gpbCavity_reduction2.Name = "gpbCavity_reduction2"
        Me.gpbCavity_reduction2.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction2.TabIndex = 101
        Me.gpbCavity_reduction2.TabStop = False
        Me.gpbCavity_reduction2.Text = "2"
        '
        'lblCavity_reduction_insert_description2
        '
        Me.lblCavity_reduction_insert_description2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description2.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description2.Name = "lblCavity_reduction_insert_description2"
        Me.lblCavity_reduction_insert_description2.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description2.TabIndex = 100
        Me.lblCavity_reduction_insert_description2.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id2
        '
        Me.lblCavity_reduction_insert_id2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id2.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id2.Name = "lblCavity_reduction_insert_id2"
        Me.lblCavity_reduction_insert_id2.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id2.TabIndex = 99
        Me.lblCavity_reduction_insert_id2.Text = "Insert ID"
        '
        'gpbCavity_reduction4
        '
        Me.gpbCavity_reduction4.Controls.Add(Me.lblCavity_reduction_insert_description4)
        Me.gpbCavity_reduction4.Controls.Add(Me.lblCavity_reduction_insert_id4)
        Me.gpbCavity_reduction4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction4.Location = New System.Drawing.Point(318, 7)
        Me.gpbCavity_reduction4.Name = "gpbCavity_reduction4"
        Me.gpbCavity_reduction4.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction4.TabIndex = 101
        Me.gpbCavity_reduction4.TabStop = False
        Me.gpbCavity_reduction4.Text = "4"
        '
        'lblCavity_reduction_insert_description4
        '
        Me.lblCavity_reduction_insert_description4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description4.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description4.Name = "lblCavity_reduction_insert_description4"
        Me.lblCavity_reduction_insert_description4.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description4.TabIndex = 100
        Me.lblCavity_reduction_insert_description4.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id4
        '
        Me.lblCavity_reduction_insert_id4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id4.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id4.Name = "lblCavity_reduction_insert_id4"
        Me.lblCavity_reduction_insert_id4.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id4.TabIndex = 99
        Me.lblCavity_reduction_insert_id4.Text = "Insert ID"
        '
        'gpbCavity_reduction1
        '
        Me.gpbCavity_reduction1.Controls.Add(Me.lblCavity_reduction_insert_description1)
        Me.gpbCavity_reduction1.Controls.Add(Me.lblCavity_reduction_insert_id1)
        Me.gpbCavity_reduction1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction1.Location = New System.Drawing.Point(6, 7)
        Me.gpbCavity_reduction1.Name = "gpbCavity_reduction1"
        Me.gpbCavity_reduction1.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction1.TabIndex = 98
        Me.gpbCavity_reduction1.TabStop = False
        Me.gpbCavity_reduction1.Text = "1"
        '
        'lblCavity_reduction_insert_description1
        '
        Me.lblCavity_reduction_insert_description1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description1.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description1.Name = "lblCavity_reduction_insert_description1"
        Me.lblCavity_reduction_insert_description1.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description1.TabIndex = 100
        Me.lblCavity_reduction_insert_description1.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id1
        '
        Me.lblCavity_reduction_insert_id1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id1.Location = New System.Drawing.Point(4, 15)
        Me.lblCavity_reduction_insert_id1.Name = "lblCavity_reduction_insert_id1"
        Me.lblCavity_reduction_insert_id1.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id1.TabIndex = 99
        Me.lblCavity_reduction_insert_id1.Text = "Insert ID"
        '
        'btnCavity_reduction_watch
        '
        Me.btnCavity_reduction_watch.Location = New System.Drawing.Point(677, 640)
        Me.btnCavity_reduction_watch.Name = "btnCavity_reduction_watch"
        Me.btnCavity_reduction_watch.Size = New System.Drawing.Size(90, 25)
        Me.btnCavity_reduction_watch.TabIndex = 103
        Me.btnCavity_reduction_watch.Text = "Watch"
        Me.btnCavity_reduction_watch.UseVisualStyleBackColor = True
        '
        'btnCavity_reduction_open
        '
        Me.btnCavity_reduction_open.Location = New System.Drawing.Point(428, 640)
        Me.btnCavity_reduction_open.Name = "btnCavity_reduction_open"
        Me.btnCavity_reduction_open.Size = New System.Drawing.Size(90, 25)
        Me.btnCavity_reduction_open.TabIndex = 102
        Me.btnCavity_reduction_open.Text = "Open"
        Me.btnCavity_reduction_open.UseVisualStyleBackColor = True
        '
        'btnCavity_reduction_close
        '
        Me.btnCavity_reduction_close.Location = New System.Drawing.Point(179, 640)
        Me.btnCavity_reduction_close.Name = "btnCavity_reduction_close"
        Me.btnCavity_reduction_close.Size = New System.Drawing.Size(90, 25)
        Me.btnCavity_reduction_close.TabIndex = 101
        Me.btnCavity_reduction_close.Text = "Close"
        Me.btnCavity_reduction_close.UseVisualStyleBackColor = True
        '
        'btnCavity_reduction_cancel
        '
        Me.btnCavity_reduction_cancel.Location = New System.Drawing.Point(923, 640)
        Me.btnCavity_reduction_cancel.Name = "btnCavity_reduction_cancel"
        Me.btnCavity_reduction_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnCavity_reduction_cancel.TabIndex = 100
        Me.btnCavity_reduction_cancel.Text = "Cancel"
        Me.btnCavity_reduction_cancel.UseVisualStyleBackColor = True
        '
        'gpbCavity_reduction_head
        '
        Me.gpbCavity_reduction_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbCavity_reduction_head.Controls.Add(Me.picCavity_reduction)
        Me.gpbCavity_reduction_head.Controls.Add(Me.lblCavity_reduction_head)
        Me.gpbCavity_reduction_head.Location = New System.Drawing.Point(5, 6)
        Me.gpbCavity_reduction_head.Name = "gpbCavity_reduction_head"
        Me.gpbCavity_reduction_head.Size = New System.Drawing.Size(1010, 35)
        Me.gpbCavity_reduction_head.TabIndex = 104
        Me.gpbCavity_reduction_head.TabStop = False
        '
        'picCavity_reduction
        '
        Me.picCavity_reduction.Image = CType(resources.GetObject("picCavity_reduction.Image"), System.Drawing.Image)
        Me.picCavity_reduction.Location = New System.Drawing.Point(8, 9)
        Me.picCavity_reduction.Name = "picCavity_reduction"
        Me.picCavity_reduction.Size = New System.Drawing.Size(24, 24)
        Me.picCavity_reduction.TabIndex = 1
        Me.picCavity_reduction.TabStop = False
        '
        'lblCavity_reduction_head
        '
        Me.lblCavity_reduction_head.AutoSize = True
        Me.lblCavity_reduction_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_head.Location = New System.Drawing.Point(34, 10)
        Me.lblCavity_reduction_head.Name = "lblCavity_reduction_head"
        Me.lblCavity_reduction_head.Size = New System.Drawing.Size(137, 20)
        Me.lblCavity_reduction_head.TabIndex = 0
        Me.lblCavity_reduction_head.Text = "Cavity reduction"
        '
        'gpbCavity_history
        '
        Me.gpbCavity_history.Controls.Add(Me.dgvCavity_history)
        Me.gpbCavity_history.Location = New System.Drawing.Point(1051, 178)
        Me.gpbCavity_history.Name = "gpbCavity_history"
        Me.gpbCavity_history.Size = New System.Drawing.Size(836, 601)
        Me.gpbCavity_history.TabIndex = 105
        Me.gpbCavity_history.TabStop = False
        Me.gpbCavity_history.Visible = False
        '
        'dgvCavity_history
        '
        Me.dgvCavity_history.AllowUserToAddRows = False
        Me.dgvCavity_history.AllowUserToDeleteRows = False
        Me.dgvCavity_history.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCavity_history.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvCavity_history.Location = New System.Drawing.Point(10, 19)
        Me.dgvCavity_history.Name = "dgvCavity_history"
        Me.dgvCavity_history.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvCavity_history.Size = New System.Drawing.Size(796, 576)
        Me.dgvCavity_history.TabIndex = 15
        '
        'frmCavities_maintenance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(1020, 702)
        Me.ControlBox = False
        Me.Controls.Add(Me.gpbCavity_history)
        Me.Controls.Add(Me.gpbCavity_reduction_head)
        Me.Controls.Add(Me.btnCavity_reduction_watch)
        Me.Controls.Add(Me.btnCavity_reduction_open)
        Me.Controls.Add(Me.btnCavity_reduction_close)
        Me.Controls.Add(Me.btnCavity_reduction_cancel)
        Me.Controls.Add(Me.gpbfrmCavities_maintenance_cavity_reduction)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(1036, 741)
        Me.MinimumSize = New System.Drawing.Size(1036, 741)
        Me.Name = "frmCavities_maintenance"
        Me.Text = "frmCavities_maintenance"
        Me.gpbfrmCavities_maintenance_cavity_reduction.ResumeLayout(False)
        Me.gpbCavity_reduction72.ResumeLayout(False)
        Me.gpbCavity_reduction71.ResumeLayout(False)
        Me.gpbCavity_reduction70.ResumeLayout(False)
        Me.gpbCavity_reduction64.ResumeLayout(False)
        Me.gpbCavity_reduction69.ResumeLayout(False)
        Me.gpbCavity_reduction68.ResumeLayout(False)
        Me.gpbCavity_reduction63.ResumeLayout(False)
        Me.gpbCavity_reduction62.ResumeLayout(False)
        Me.gpbCavity_reduction61.ResumeLayout(False)
        Me.gpbCavity_reduction60.ResumeLayout(False)
        Me.gpbCavity_reduction67.ResumeLayout(False)
        Me.gpbCavity_reduction59.ResumeLayout(False)
        Me.gpbCavity_reduction66.ResumeLayout(False)
        Me.gpbCavity_reduction58.ResumeLayout(False)
        Me.gpbCavity_reduction56.ResumeLayout(False)
        Me.gpbCavity_reduction55.ResumeLayout(False)
        Me.gpbCavity_reduction54.ResumeLayout(False)
        Me.gpbCavity_reduction48.ResumeLayout(False)
        Me.gpbCavity_reduction47.ResumeLayout(False)
        Me.gpbCavity_reduction53.ResumeLayout(False)
        Me.gpbCavity_reduction52.ResumeLayout(False)
        Me.gpbCavity_reduction51.ResumeLayout(False)
        Me.gpbCavity_reduction50.ResumeLayout(False)
        Me.gpbCavity_reduction46.ResumeLayout(False)
        Me.gpbCavity_reduction45.ResumeLayout(False)
        Me.gpbCavity_reduction44.ResumeLayout(False)
        Me.gpbCavity_reduction43.ResumeLayout(False)
        Me.gpbCavity_reduction42.ResumeLayout(False)
        Me.gpbCavity_reduction40.ResumeLayout(False)
        Me.gpbCavity_reduction32.ResumeLayout(False)
        Me.gpbCavity_reduction39.ResumeLayout(False)
        Me.gpbCavity_reduction31.ResumeLayout(False)
        Me.gpbCavity_reduction38.ResumeLayout(False)
        Me.gpbCavity_reduction37.ResumeLayout(False)
        Me.gpbCavity_reduction36.ResumeLayout(False)
        Me.gpbCavity_reduction35.ResumeLayout(False)
        Me.gpbCavity_reduction34.ResumeLayout(False)
        Me.gpbCavity_reduction30.ResumeLayout(False)
        Me.gpbCavity_reduction29.ResumeLayout(False)
        Me.gpbCavity_reduction28.ResumeLayout(False)
        Me.gpbCavity_reduction27.ResumeLayout(False)
        Me.gpbCavity_reduction26.ResumeLayout(False)
        Me.gpbCavity_reduction24.ResumeLayout(False)
        Me.gpbCavity_reduction23.ResumeLayout(False)
        Me.gpbCavity_reduction22.ResumeLayout(False)
        Me.gpbCavity_reduction21.ResumeLayout(False)
        Me.gpbCavity_reduction20.ResumeLayout(False)
        Me.gpbCavity_reduction19.ResumeLayout(False)
        Me.gpbCavity_reduction18.ResumeLayout(False)
        Me.gpbCavity_reduction16.ResumeLayout(False)
        Me.gpbCavity_reduction15.ResumeLayout(False)
        Me.gpbCavity_reduction14.ResumeLayout(False)
        Me.gpbCavity_reduction12.ResumeLayout(False)
        Me.gpbCavity_reduction13.ResumeLayout(False)
        Me.gpbCavity_reduction11.ResumeLayout(False)
        Me.gpbCavity_reduction10.ResumeLayout(False)
        Me.gpbCavity_reduction8.ResumeLayout(False)
        Me.gpbCavity_reduction65.ResumeLayout(False)
        Me.gpbCavity_reduction49.ResumeLayout(False)
        Me.gpbCavity_reduction57.ResumeLayout(False)
        Me.gpbCavity_reduction33.ResumeLayout(False)
        Me.gpbCavity_reduction25.ResumeLayout(False)
        Me.gpbCavity_reduction41.ResumeLayout(False)
        Me.gpbCavity_reduction17.ResumeLayout(False)
        Me.gpbCavity_reduction9.ResumeLayout(False)
        Me.gpbCavity_reduction7.ResumeLayout(False)
        Me.gpbCavity_reduction6.ResumeLayout(False)
        Me.gpbCavity_reduction5.ResumeLayout(False)
        Me.gpbCavity_reduction3.ResumeLayout(False)
        Me.gpbCavity_reduction2.ResumeLayout(False)
        Me.gpbCavity_reduction4.ResumeLayout(False)
        Me.gpbCavity_reduction1.ResumeLayout(False)
        Me.gpbCavity_reduction_head.ResumeLayout(False)
        Me.gpbCavity_reduction_head.PerformLayout()
        CType(Me.picCavity_reduction, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbCavity_history.ResumeLayout(False)
        CType(Me.dgvCavity_history, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
