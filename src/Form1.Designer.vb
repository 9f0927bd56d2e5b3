<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Original_IDLabel As System.Windows.Forms.Label
        Dim TypeLabel As System.Windows.Forms.Label
        Dim ElementLabel As System.Windows.Forms.Label
        Dim FamilyLabel As System.Windows.Forms.Label
        Dim ChromosomeLabel As System.Windows.Forms.Label
        Dim LocusLabel As System.Windows.Forms.Label
        Dim Genome_coordinatesLabel As System.Windows.Forms.Label
        Dim Browser_linkLabel As System.Windows.Forms.Label
        Dim Browser_link_for_PCRLabel As System.Windows.Forms.Label
        Dim AccesionLabel As System.Windows.Forms.Label
        Dim FrequencyLabel As System.Windows.Forms.Label
        Dim GeneLabel As System.Windows.Forms.Label
        Dim Gene_positionLabel As System.Windows.Forms.Label
        Dim StanfordLabel As System.Windows.Forms.Label
        Dim OrientationLabel As System.Windows.Forms.Label
        Dim DirectionLabel As System.Windows.Forms.Label
        Dim SequenceLabel As System.Windows.Forms.Label
        Dim Direct_repeatsLabel As System.Windows.Forms.Label
        Dim Primer_ForLabel As System.Windows.Forms.Label
        Dim Primer_RevLabel As System.Windows.Forms.Label
        Dim TmLabel As System.Windows.Forms.Label
        Dim InsertionLabel As System.Windows.Forms.Label
        Dim DeletionLabel As System.Windows.Forms.Label
        Dim ReferenceLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.DemoPREDBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.DemoPREDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DemoPREDDataSet = New PRED_demo_.demoPREDDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.DemoPREDBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.FindToolStrip = New System.Windows.Forms.ToolStrip()
        Me.Original_IDToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.Original_IDToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LocusToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LocusToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.AccesionToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.AccesionToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.GeneToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.GeneToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.FrequencyList = New System.Windows.Forms.ToolStripComboBox()
        Me.DemoPREDTableAdapter = New PRED_demo_.demoPREDDataSetTableAdapters.demoPREDTableAdapter()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.TypeList = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ElementList = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.FamilyList = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.ChromosomeList = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Original_IDTextBox = New System.Windows.Forms.TextBox()
        Me.TypeTextBox = New System.Windows.Forms.TextBox()
        Me.ElementTextBox = New System.Windows.Forms.TextBox()
        Me.FamilyTextBox = New System.Windows.Forms.TextBox()
        Me.ChromosomeTextBox = New System.Windows.Forms.TextBox()
        Me.LocusTextBox = New System.Windows.Forms.TextBox()
        Me.Genome_coordinatesTextBox = New System.Windows.Forms.TextBox()
        Me.Browser_linkTextBox = New System.Windows.Forms.TextBox()
        Me.Browser_link_for_PCRTextBox = New System.Windows.Forms.TextBox()
        Me.AccesionTextBox = New System.Windows.Forms.TextBox()
        Me.FrequencyTextBox = New System.Windows.Forms.TextBox()
        Me.GeneTextBox = New System.Windows.Forms.TextBox()
        Me.Gene_positionTextBox = New System.Windows.Forms.TextBox()
        Me.StanfordTextBox = New System.Windows.Forms.TextBox()
        Me.OrientationTextBox = New System.Windows.Forms.TextBox()
        Me.DirectionTextBox = New System.Windows.Forms.TextBox()
        Me.SequenceTextBox = New System.Windows.Forms.TextBox()
        Me.Direct_repeatsTextBox = New System.Windows.Forms.TextBox()
        Me.Primer_ForTextBox = New System.Windows.Forms.TextBox()
        Me.Primer_RevTextBox = New System.Windows.Forms.TextBox()
        Me.TmTextBox = New System.Windows.Forms.TextBox()
        Me.InsertionTextBox = New System.Windows.Forms.TextBox()
        Me.DeletionTextBox = New System.Windows.Forms.TextBox()
        Me.ReferenceTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DemoPREDDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Original_IDLabel = New System.Windows.Forms.Label()
        TypeLabel = New System.Windows.Forms.Label()
        ElementLabel = New System.Windows.Forms.Label()
        FamilyLabel = New System.Windows.Forms.Label()
        ChromosomeLabel = New System.Windows.Forms.Label()
        LocusLabel = New System.Windows.Forms.Label()
        Genome_coordinatesLabel = New System.Windows.Forms.Label()
        Browser_linkLabel = New System.Windows.Forms.Label()
        Browser_link_for_PCRLabel = New System.Windows.Forms.Label()
        AccesionLabel = New System.Windows.Forms.Label()
        FrequencyLabel = New System.Windows.Forms.Label()
        GeneLabel = New System.Windows.Forms.Label()
        Gene_positionLabel = New System.Windows.Forms.Label()
        StanfordLabel = New System.Windows.Forms.Label()
        OrientationLabel = New System.Windows.Forms.Label()
        DirectionLabel = New System.Windows.Forms.Label()
        SequenceLabel = New System.Windows.Forms.Label()
        Direct_repeatsLabel = New System.Windows.Forms.Label()
        Primer_ForLabel = New System.Windows.Forms.Label()
        Primer_RevLabel = New System.Windows.Forms.Label()
        TmLabel = New System.Windows.Forms.Label()
        InsertionLabel = New System.Windows.Forms.Label()
        DeletionLabel = New System.Windows.Forms.Label()
        ReferenceLabel = New System.Windows.Forms.Label()
        CType(Me.DemoPREDBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DemoPREDBindingNavigator.SuspendLayout()
        CType(Me.DemoPREDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DemoPREDDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FindToolStrip.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DemoPREDDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Original_IDLabel
        '
        Original_IDLabel.AutoSize = True
        Original_IDLabel.Location = New System.Drawing.Point(6, 22)
        Original_IDLabel.Name = "Original_IDLabel"
        Original_IDLabel.Size = New System.Drawing.Size(59, 13)
        Original_IDLabel.TabIndex = 0
        Original_IDLabel.Text = "Original ID:"
        '
        'TypeLabel
        '
        TypeLabel.AutoSize = True
        TypeLabel.Location = New System.Drawing.Point(6, 48)
        TypeLabel.Name = "TypeLabel"
        TypeLabel.Size = New System.Drawing.Size(34, 13)
        TypeLabel.TabIndex = 2
        TypeLabel.Text = "Type:"
        '
        'ElementLabel
        '
        ElementLabel.AutoSize = True
        ElementLabel.Location = New System.Drawing.Point(6, 74)
        ElementLabel.Name = "ElementLabel"
        ElementLabel.Size = New System.Drawing.Size(48, 13)
        ElementLabel.TabIndex = 4
        ElementLabel.Text = "Element:"
        '
        'FamilyLabel
        '
        FamilyLabel.AutoSize = True
        FamilyLabel.Location = New System.Drawing.Point(6, 100)
        FamilyLabel.Name = "FamilyLabel"
        FamilyLabel.Size = New System.Drawing.Size(39, 13)
        FamilyLabel.TabIndex = 6
        FamilyLabel.Text = "Family:"
        '
        'ChromosomeLabel
        '
        ChromosomeLabel.AutoSize = True
        ChromosomeLabel.Location = New System.Drawing.Point(6, 126)
        ChromosomeLabel.Name = "ChromosomeLabel"
        ChromosomeLabel.Size = New System.Drawing.Size(71, 13)
        ChromosomeLabel.TabIndex = 8
        ChromosomeLabel.Text = "Chromosome:"
        '
        'LocusLabel
        '
        LocusLabel.AutoSize = True
        LocusLabel.Location = New System.Drawing.Point(6, 152)
        LocusLabel.Name = "LocusLabel"
        LocusLabel.Size = New System.Drawing.Size(39, 13)
        LocusLabel.TabIndex = 10
        LocusLabel.Text = "Locus:"
        '
        'Genome_coordinatesLabel
        '
        Genome_coordinatesLabel.AutoSize = True
        Genome_coordinatesLabel.Location = New System.Drawing.Point(6, 169)
        Genome_coordinatesLabel.Name = "Genome_coordinatesLabel"
        Genome_coordinatesLabel.Size = New System.Drawing.Size(65, 26)
        Genome_coordinatesLabel.TabIndex = 12
        Genome_coordinatesLabel.Text = "Genome" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "coordinates:"
        '
        'Browser_linkLabel
        '
        Browser_linkLabel.AutoSize = True
        Browser_linkLabel.Location = New System.Drawing.Point(6, 256)
        Browser_linkLabel.Name = "Browser_linkLabel"
        Browser_linkLabel.Size = New System.Drawing.Size(67, 13)
        Browser_linkLabel.TabIndex = 14
        Browser_linkLabel.Text = "Browser link:"
        '
        'Browser_link_for_PCRLabel
        '
        Browser_link_for_PCRLabel.AutoSize = True
        Browser_link_for_PCRLabel.Location = New System.Drawing.Point(6, 91)
        Browser_link_for_PCRLabel.Name = "Browser_link_for_PCRLabel"
        Browser_link_for_PCRLabel.Size = New System.Drawing.Size(64, 26)
        Browser_link_for_PCRLabel.TabIndex = 16
        Browser_link_for_PCRLabel.Text = "Browser link" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for PCR:"
        '
        'AccesionLabel
        '
        AccesionLabel.AutoSize = True
        AccesionLabel.Location = New System.Drawing.Point(6, 204)
        AccesionLabel.Name = "AccesionLabel"
        AccesionLabel.Size = New System.Drawing.Size(54, 13)
        AccesionLabel.TabIndex = 18
        AccesionLabel.Text = "Accesion:"
        '
        'FrequencyLabel
        '
        FrequencyLabel.AutoSize = True
        FrequencyLabel.Location = New System.Drawing.Point(5, 230)
        FrequencyLabel.Name = "FrequencyLabel"
        FrequencyLabel.Size = New System.Drawing.Size(60, 13)
        FrequencyLabel.TabIndex = 20
        FrequencyLabel.Text = "Frequency:"
        '
        'GeneLabel
        '
        GeneLabel.AutoSize = True
        GeneLabel.Location = New System.Drawing.Point(6, 22)
        GeneLabel.Name = "GeneLabel"
        GeneLabel.Size = New System.Drawing.Size(36, 13)
        GeneLabel.TabIndex = 22
        GeneLabel.Text = "Gene:"
        '
        'Gene_positionLabel
        '
        Gene_positionLabel.AutoSize = True
        Gene_positionLabel.Location = New System.Drawing.Point(6, 48)
        Gene_positionLabel.Name = "Gene_positionLabel"
        Gene_positionLabel.Size = New System.Drawing.Size(75, 13)
        Gene_positionLabel.TabIndex = 24
        Gene_positionLabel.Text = "Gene position:"
        '
        'StanfordLabel
        '
        StanfordLabel.AutoSize = True
        StanfordLabel.Location = New System.Drawing.Point(6, 126)
        StanfordLabel.Name = "StanfordLabel"
        StanfordLabel.Size = New System.Drawing.Size(50, 13)
        StanfordLabel.TabIndex = 26
        StanfordLabel.Text = "Stanford:"
        '
        'OrientationLabel
        '
        OrientationLabel.AutoSize = True
        OrientationLabel.Location = New System.Drawing.Point(6, 74)
        OrientationLabel.Name = "OrientationLabel"
        OrientationLabel.Size = New System.Drawing.Size(61, 13)
        OrientationLabel.TabIndex = 28
        OrientationLabel.Text = "Orientation:"
        '
        'DirectionLabel
        '
        DirectionLabel.AutoSize = True
        DirectionLabel.Location = New System.Drawing.Point(6, 100)
        DirectionLabel.Name = "DirectionLabel"
        DirectionLabel.Size = New System.Drawing.Size(52, 13)
        DirectionLabel.TabIndex = 30
        DirectionLabel.Text = "Direction:"
        '
        'SequenceLabel
        '
        SequenceLabel.AutoSize = True
        SequenceLabel.Location = New System.Drawing.Point(7, 68)
        SequenceLabel.Name = "SequenceLabel"
        SequenceLabel.Size = New System.Drawing.Size(59, 13)
        SequenceLabel.TabIndex = 32
        SequenceLabel.Text = "Sequence:"
        '
        'Direct_repeatsLabel
        '
        Direct_repeatsLabel.AutoSize = True
        Direct_repeatsLabel.Location = New System.Drawing.Point(6, 26)
        Direct_repeatsLabel.Name = "Direct_repeatsLabel"
        Direct_repeatsLabel.Size = New System.Drawing.Size(76, 13)
        Direct_repeatsLabel.TabIndex = 34
        Direct_repeatsLabel.Text = "Direct repeats:"
        '
        'Primer_ForLabel
        '
        Primer_ForLabel.AutoSize = True
        Primer_ForLabel.Location = New System.Drawing.Point(6, 22)
        Primer_ForLabel.Name = "Primer_ForLabel"
        Primer_ForLabel.Size = New System.Drawing.Size(57, 13)
        Primer_ForLabel.TabIndex = 36
        Primer_ForLabel.Text = "Primer For:"
        '
        'Primer_RevLabel
        '
        Primer_RevLabel.AutoSize = True
        Primer_RevLabel.Location = New System.Drawing.Point(6, 48)
        Primer_RevLabel.Name = "Primer_RevLabel"
        Primer_RevLabel.Size = New System.Drawing.Size(62, 13)
        Primer_RevLabel.TabIndex = 38
        Primer_RevLabel.Text = "Primer Rev:"
        '
        'TmLabel
        '
        TmLabel.AutoSize = True
        TmLabel.Location = New System.Drawing.Point(6, 74)
        TmLabel.Name = "TmLabel"
        TmLabel.Size = New System.Drawing.Size(25, 13)
        TmLabel.TabIndex = 40
        TmLabel.Text = "Tm:"
        '
        'InsertionLabel
        '
        InsertionLabel.AutoSize = True
        InsertionLabel.Location = New System.Drawing.Point(209, 22)
        InsertionLabel.Name = "InsertionLabel"
        InsertionLabel.Size = New System.Drawing.Size(50, 13)
        InsertionLabel.TabIndex = 42
        InsertionLabel.Text = "Insertion:"
        '
        'DeletionLabel
        '
        DeletionLabel.AutoSize = True
        DeletionLabel.Location = New System.Drawing.Point(209, 48)
        DeletionLabel.Name = "DeletionLabel"
        DeletionLabel.Size = New System.Drawing.Size(49, 13)
        DeletionLabel.TabIndex = 44
        DeletionLabel.Text = "Deletion:"
        '
        'ReferenceLabel
        '
        ReferenceLabel.AutoSize = True
        ReferenceLabel.Location = New System.Drawing.Point(6, 282)
        ReferenceLabel.Name = "ReferenceLabel"
        ReferenceLabel.Size = New System.Drawing.Size(60, 13)
        ReferenceLabel.TabIndex = 46
        ReferenceLabel.Text = "Reference:"
        '
        'DemoPREDBindingNavigator
        '
        Me.DemoPREDBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.DemoPREDBindingNavigator.BindingSource = Me.DemoPREDBindingSource
        Me.DemoPREDBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.DemoPREDBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.DemoPREDBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.DemoPREDBindingNavigatorSaveItem})
        Me.DemoPREDBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.DemoPREDBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.DemoPREDBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.DemoPREDBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.DemoPREDBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.DemoPREDBindingNavigator.Name = "DemoPREDBindingNavigator"
        Me.DemoPREDBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.DemoPREDBindingNavigator.Size = New System.Drawing.Size(917, 25)
        Me.DemoPREDBindingNavigator.TabIndex = 0
        Me.DemoPREDBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'DemoPREDBindingSource
        '
        Me.DemoPREDBindingSource.DataMember = "demoPRED"
        Me.DemoPREDBindingSource.DataSource = Me.DemoPREDDataSet
        '
        'DemoPREDDataSet
        '
        Me.DemoPREDDataSet.DataSetName = "demoPREDDataSet"
        Me.DemoPREDDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'DemoPREDBindingNavigatorSaveItem
        '
        Me.DemoPREDBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DemoPREDBindingNavigatorSaveItem.Image = CType(resources.GetObject("DemoPREDBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.DemoPREDBindingNavigatorSaveItem.Name = "DemoPREDBindingNavigatorSaveItem"
        Me.DemoPREDBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.DemoPREDBindingNavigatorSaveItem.Text = "Save Data"
        '
        'FindToolStrip
        '
        Me.FindToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Original_IDToolStripLabel, Me.Original_IDToolStripTextBox, Me.LocusToolStripLabel, Me.LocusToolStripTextBox, Me.AccesionToolStripLabel, Me.AccesionToolStripTextBox, Me.GeneToolStripLabel, Me.GeneToolStripTextBox, Me.ToolStripLabel5, Me.FrequencyList})
        Me.FindToolStrip.Location = New System.Drawing.Point(0, 50)
        Me.FindToolStrip.Name = "FindToolStrip"
        Me.FindToolStrip.Size = New System.Drawing.Size(917, 25)
        Me.FindToolStrip.TabIndex = 2
        Me.FindToolStrip.Text = "FindToolStrip"
        '
        'Original_IDToolStripLabel
        '
        Me.Original_IDToolStripLabel.Name = "Original_IDToolStripLabel"
        Me.Original_IDToolStripLabel.Size = New System.Drawing.Size(64, 22)
        Me.Original_IDToolStripLabel.Text = "Original_ID:"
        '
        'Original_IDToolStripTextBox
        '
        Me.Original_IDToolStripTextBox.Name = "Original_IDToolStripTextBox"
        Me.Original_IDToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        Me.Original_IDToolStripTextBox.TextBox.MinimumSize = New System.Drawing.Size(Me.Original_IDToolStripTextBox.Width, 0) 'else Mono lays it out 0 pixels wide
        '
        'LocusToolStripLabel
        '
        Me.LocusToolStripLabel.Name = "LocusToolStripLabel"
        Me.LocusToolStripLabel.Size = New System.Drawing.Size(38, 22)
        Me.LocusToolStripLabel.Text = "Locus:"
        '
        'LocusToolStripTextBox
        '
        Me.LocusToolStripTextBox.Name = "LocusToolStripTextBox"
        Me.LocusToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        Me.LocusToolStripTextBox.TextBox.MinimumSize = New System.Drawing.Size(Me.LocusToolStripTextBox.Width, 0) 'else Mono lays it out 0 pixels wide
        '
        'AccesionToolStripLabel
        '
        Me.AccesionToolStripLabel.Name = "AccesionToolStripLabel"
        Me.AccesionToolStripLabel.Size = New System.Drawing.Size(53, 22)
        Me.AccesionToolStripLabel.Text = "Accesion:"
        '
        'AccesionToolStripTextBox
        '
        Me.AccesionToolStripTextBox.Name = "AccesionToolStripTextBox"
        Me.AccesionToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        Me.AccesionToolStripTextBox.TextBox.MinimumSize = New System.Drawing.Size(Me.AccesionToolStripTextBox.Width, 0) 'else Mono lays it out 0 pixels wide
        '
        'GeneToolStripLabel
        '
        Me.GeneToolStripLabel.Name = "GeneToolStripLabel"
        Me.GeneToolStripLabel.Size = New System.Drawing.Size(36, 22)
        Me.GeneToolStripLabel.Text = "Gene:"
        '
        'GeneToolStripTextBox
        '
        Me.GeneToolStripTextBox.Name = "GeneToolStripTextBox"
        Me.GeneToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        Me.GeneToolStripTextBox.TextBox.MinimumSize = New System.Drawing.Size(Me.GeneToolStripTextBox.Width, 0) 'else Mono lays it out 0 pixels wide
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Size = New System.Drawing.Size(62, 22)
        Me.ToolStripLabel5.Text = "Frequency:"
        '
        'FrequencyList
        '
        Me.FrequencyList.Items.AddRange(New Object() {"ALL", "High", "Medium", "Low"})
        Me.FrequencyList.Name = "FrequencyList"
        Me.FrequencyList.Size = New System.Drawing.Size(121, 25)
        Me.FrequencyList.Text = "ALL"
        '
        'DemoPREDTableAdapter
        '
        Me.DemoPREDTableAdapter.ClearBeforeFill = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.TypeList, Me.ToolStripLabel2, Me.ElementList, Me.ToolStripLabel3, Me.FamilyList, Me.ToolStripLabel4, Me.ChromosomeList, Me.ToolStripSeparator1, Me.ToolStripButton1, Me.ToolStripButton2})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 25)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(917, 25)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(35, 22)
        Me.ToolStripLabel1.Text = "Type:"
        '
        'TypeList
        '
        Me.TypeList.Items.AddRange(New Object() {"ALL", "SINE"})
        Me.TypeList.Name = "TypeList"
        Me.TypeList.Size = New System.Drawing.Size(121, 25)
        Me.TypeList.Text = "SINE"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripLabel2.Text = "Element:"
        '
        'ElementList
        '
        Me.ElementList.Items.AddRange(New Object() {"ALL", "Alu"})
        Me.ElementList.Name = "ElementList"
        Me.ElementList.Size = New System.Drawing.Size(121, 25)
        Me.ElementList.Text = "Alu"
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(41, 22)
        Me.ToolStripLabel3.Text = "Family:"
        '
        'FamilyList
        '
        Me.FamilyList.Items.AddRange(New Object() {"ALL", "Ya5", "Ya5a2", "Yb8"})
        Me.FamilyList.Name = "FamilyList"
        Me.FamilyList.Size = New System.Drawing.Size(121, 25)
        Me.FamilyList.Text = "ALL"
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(73, 22)
        Me.ToolStripLabel4.Text = "Chromosome:"
        '
        'ChromosomeList
        '
        Me.ChromosomeList.Items.AddRange(New Object() {"ALL", "Chr1", "Chr2", "Chr3", "Chr4", "Chr5", "Chr6", "Chr7", "Chr8"})
        Me.ChromosomeList.Name = "ChromosomeList"
        Me.ChromosomeList.Size = New System.Drawing.Size(121, 25)
        Me.ChromosomeList.Text = "ALL"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(47, 22)
        Me.ToolStripButton1.Text = "Find"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Location = New System.Drawing.Point(493, 94)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(415, 497)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Details"
        '
        'Original_IDTextBox
        '
        Me.Original_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemoPREDBindingSource, "Original ID", True))
        Me.Original_IDTextBox.Location = New System.Drawing.Point(94, 19)
        Me.Original_IDTextBox.Name = "Original_IDTextBox"
        Me.Original_IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Original_IDTextBox.TabIndex = 1
        '
        'TypeTextBox
        '
        Me.TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemoPREDBindingSource, "Type", True))
        Me.TypeTextBox.Location = New System.Drawing.Point(94, 45)
        Me.TypeTextBox.Name = "TypeTextBox"
        Me.TypeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TypeTextBox.TabIndex = 3
        '
        'ElementTextBox
        '
        Me.ElementTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemoPREDBindingSource, "Element", True))
        Me.ElementTextBox.Location = New System.Drawing.Point(94, 71)
        Me.ElementTextBox.Name = "ElementTextBox"
        Me.ElementTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ElementTextBox.TabIndex = 5
        '
        'FamilyTextBox
        '
        Me.FamilyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemoPREDBindingSource, "Family", True))
        Me.FamilyTextBox.Location = New System.Drawing.Point(94, 97)
        Me.FamilyTextBox.Name = "FamilyTextBox"
        Me.FamilyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FamilyTextBox.TabIndex = 7
        '
        'ChromosomeTextBox
        '
        Me.ChromosomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemoPREDBindingSource, "Chromosome", True))
        Me.ChromosomeTextBox.Location = New System.Drawing.Point(94, 123)
        Me.ChromosomeTextBox.Name = "ChromosomeTextBox"
        Me.ChromosomeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ChromosomeTextBox.TabIndex = 9
        '
        'LocusTextBox
        '
        Me.LocusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemoPREDBindingSource, "Locus", True))
        Me.LocusTextBox.Location = New System.Drawing.Point(94, 149)
        Me.LocusTextBox.Name = "LocusTextBox"
        Me.LocusTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LocusTextBox.TabIndex = 11
        '
        'Genome_coordinatesTextBox
        '
        Me.Genome_coordinatesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemoPREDBindingSource, "Genome coordinates", True))
        Me.Genome_coordinatesTextBox.Location = New System.Drawing.Point(94, 175)
        Me.Genome_coordinatesTextBox.Name = "Genome_coordinatesTextBox"
        Me.Genome_coordinatesTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Genome_coordinatesTextBox.TabIndex = 13
        '
        'Browser_linkTextBox
        '
        Me.Browser_linkTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemoPREDBindingSource, "Browser link", True))
        Me.Browser_linkTextBox.Location = New System.Drawing.Point(94, 253)
        Me.Browser_linkTextBox.Name = "Browser_linkTextBox"
        Me.Browser_linkTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Browser_linkTextBox.TabIndex = 15
        '
        'Browser_link_for_PCRTextBox
        '
        Me.Browser_link_for_PCRTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemoPREDBindingSource, "Browser link for PCR", True))
        Me.Browser_link_for_PCRTextBox.Location = New System.Drawing.Point(94, 97)
        Me.Browser_link_for_PCRTextBox.Name = "Browser_link_for_PCRTextBox"
        Me.Browser_link_for_PCRTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Browser_link_for_PCRTextBox.TabIndex = 17
        '
        'AccesionTextBox
        '
        Me.AccesionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemoPREDBindingSource, "Accesion", True))
        Me.AccesionTextBox.Location = New System.Drawing.Point(94, 201)
        Me.AccesionTextBox.Name = "AccesionTextBox"
        Me.AccesionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AccesionTextBox.TabIndex = 19
        '
        'FrequencyTextBox
        '
        Me.FrequencyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemoPREDBindingSource, "Frequency", True))
        Me.FrequencyTextBox.Location = New System.Drawing.Point(94, 227)
        Me.FrequencyTextBox.Name = "FrequencyTextBox"
        Me.FrequencyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FrequencyTextBox.TabIndex = 21
        '
        'GeneTextBox
        '
        Me.GeneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemoPREDBindingSource, "Gene", True))
        Me.GeneTextBox.Location = New System.Drawing.Point(94, 19)
        Me.GeneTextBox.Name = "GeneTextBox"
        Me.GeneTextBox.Size = New System.Drawing.Size(100, 20)
        Me.GeneTextBox.TabIndex = 23
        '
        'Gene_positionTextBox
        '
        Me.Gene_positionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemoPREDBindingSource, "Gene position", True))
        Me.Gene_positionTextBox.Location = New System.Drawing.Point(94, 45)
        Me.Gene_positionTextBox.Name = "Gene_positionTextBox"
        Me.Gene_positionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Gene_positionTextBox.TabIndex = 25
        '
        'StanfordTextBox
        '
        Me.StanfordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemoPREDBindingSource, "Stanford", True))
        Me.StanfordTextBox.Location = New System.Drawing.Point(94, 123)
        Me.StanfordTextBox.Name = "StanfordTextBox"
        Me.StanfordTextBox.Size = New System.Drawing.Size(100, 20)
        Me.StanfordTextBox.TabIndex = 27
        '
        'OrientationTextBox
        '
        Me.OrientationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemoPREDBindingSource, "Orientation", True))
        Me.OrientationTextBox.Location = New System.Drawing.Point(94, 71)
        Me.OrientationTextBox.Name = "OrientationTextBox"
        Me.OrientationTextBox.Size = New System.Drawing.Size(100, 20)
        Me.OrientationTextBox.TabIndex = 29
        '
        'DirectionTextBox
        '
        Me.DirectionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemoPREDBindingSource, "Direction", True))
        Me.DirectionTextBox.Location = New System.Drawing.Point(94, 97)
        Me.DirectionTextBox.Name = "DirectionTextBox"
        Me.DirectionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DirectionTextBox.TabIndex = 31
        '
        'SequenceTextBox
        '
        Me.SequenceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemoPREDBindingSource, "Sequence", True))
        Me.SequenceTextBox.Location = New System.Drawing.Point(9, 84)
        Me.SequenceTextBox.Multiline = True
        Me.SequenceTextBox.Name = "SequenceTextBox"
        Me.SequenceTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SequenceTextBox.Size = New System.Drawing.Size(388, 60)
        Me.SequenceTextBox.TabIndex = 33
        '
        'Direct_repeatsTextBox
        '
        Me.Direct_repeatsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemoPREDBindingSource, "Direct repeats", True))
        Me.Direct_repeatsTextBox.Location = New System.Drawing.Point(94, 22)
        Me.Direct_repeatsTextBox.Multiline = True
        Me.Direct_repeatsTextBox.Name = "Direct_repeatsTextBox"
        Me.Direct_repeatsTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Direct_repeatsTextBox.Size = New System.Drawing.Size(109, 43)
        Me.Direct_repeatsTextBox.TabIndex = 35
        '
        'Primer_ForTextBox
        '
        Me.Primer_ForTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemoPREDBindingSource, "Primer For", True))
        Me.Primer_ForTextBox.Location = New System.Drawing.Point(94, 19)
        Me.Primer_ForTextBox.Name = "Primer_ForTextBox"
        Me.Primer_ForTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Primer_ForTextBox.TabIndex = 37
        '
        'Primer_RevTextBox
        '
        Me.Primer_RevTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemoPREDBindingSource, "Primer Rev", True))
        Me.Primer_RevTextBox.Location = New System.Drawing.Point(94, 45)
        Me.Primer_RevTextBox.Name = "Primer_RevTextBox"
        Me.Primer_RevTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Primer_RevTextBox.TabIndex = 39
        '
        'TmTextBox
        '
        Me.TmTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemoPREDBindingSource, "Tm", True))
        Me.TmTextBox.Location = New System.Drawing.Point(94, 71)
        Me.TmTextBox.Name = "TmTextBox"
        Me.TmTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TmTextBox.TabIndex = 41
        '
        'InsertionTextBox
        '
        Me.InsertionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemoPREDBindingSource, "Insertion", True))
        Me.InsertionTextBox.Location = New System.Drawing.Point(297, 19)
        Me.InsertionTextBox.Name = "InsertionTextBox"
        Me.InsertionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.InsertionTextBox.TabIndex = 43
        '
        'DeletionTextBox
        '
        Me.DeletionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemoPREDBindingSource, "Deletion", True))
        Me.DeletionTextBox.Location = New System.Drawing.Point(297, 45)
        Me.DeletionTextBox.Name = "DeletionTextBox"
        Me.DeletionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DeletionTextBox.TabIndex = 45
        '
        'ReferenceTextBox
        '
        Me.ReferenceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemoPREDBindingSource, "Reference", True))
        Me.ReferenceTextBox.Location = New System.Drawing.Point(94, 279)
        Me.ReferenceTextBox.Name = "ReferenceTextBox"
        Me.ReferenceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ReferenceTextBox.TabIndex = 47
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DemoPREDDataGridView)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 94)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(475, 497)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Search result"
        '
        'DemoPREDDataGridView
        '
        Me.DemoPREDDataGridView.AutoGenerateColumns = False
        Me.DemoPREDDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24})
        Me.DemoPREDDataGridView.DataSource = Me.DemoPREDBindingSource
        Me.DemoPREDDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.DemoPREDDataGridView.Name = "DemoPREDDataGridView"
        Me.DemoPREDDataGridView.Size = New System.Drawing.Size(462, 468)
        Me.DemoPREDDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Original ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Original ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Type"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Element"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Element"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Family"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Family"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Chromosome"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Chromosome"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Locus"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Locus"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Genome coordinates"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Genome coordinates"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Browser link"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Browser link"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Browser link for PCR"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Browser link for PCR"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Accesion"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Accesion"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Frequency"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Frequency"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Gene"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Gene"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Gene position"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Gene position"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Stanford"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Stanford"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Orientation"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Orientation"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Direction"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Direction"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Sequence"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Sequence"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Direct repeats"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Direct repeats"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Primer For"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Primer For"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Primer Rev"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Primer Rev"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Visible = False
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Tm"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Tm"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Visible = False
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Insertion"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Insertion"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Visible = False
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Deletion"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Deletion"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Visible = False
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Reference"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Reference"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Original_IDTextBox)
        Me.GroupBox3.Controls.Add(Genome_coordinatesLabel)
        Me.GroupBox3.Controls.Add(Browser_linkLabel)
        Me.GroupBox3.Controls.Add(LocusLabel)
        Me.GroupBox3.Controls.Add(Me.Browser_linkTextBox)
        Me.GroupBox3.Controls.Add(Me.Genome_coordinatesTextBox)
        Me.GroupBox3.Controls.Add(ChromosomeLabel)
        Me.GroupBox3.Controls.Add(FrequencyLabel)
        Me.GroupBox3.Controls.Add(AccesionLabel)
        Me.GroupBox3.Controls.Add(Me.FrequencyTextBox)
        Me.GroupBox3.Controls.Add(ReferenceLabel)
        Me.GroupBox3.Controls.Add(Me.LocusTextBox)
        Me.GroupBox3.Controls.Add(Me.ReferenceTextBox)
        Me.GroupBox3.Controls.Add(Me.AccesionTextBox)
        Me.GroupBox3.Controls.Add(FamilyLabel)
        Me.GroupBox3.Controls.Add(Me.ChromosomeTextBox)
        Me.GroupBox3.Controls.Add(ElementLabel)
        Me.GroupBox3.Controls.Add(Me.FamilyTextBox)
        Me.GroupBox3.Controls.Add(TypeLabel)
        Me.GroupBox3.Controls.Add(Me.ElementTextBox)
        Me.GroupBox3.Controls.Add(Original_IDLabel)
        Me.GroupBox3.Controls.Add(Me.TypeTextBox)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(200, 312)
        Me.GroupBox3.TabIndex = 48
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "General information"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.GeneTextBox)
        Me.GroupBox4.Controls.Add(Me.StanfordTextBox)
        Me.GroupBox4.Controls.Add(Me.Gene_positionTextBox)
        Me.GroupBox4.Controls.Add(Gene_positionLabel)
        Me.GroupBox4.Controls.Add(StanfordLabel)
        Me.GroupBox4.Controls.Add(GeneLabel)
        Me.GroupBox4.Controls.Add(Me.OrientationTextBox)
        Me.GroupBox4.Controls.Add(Me.DirectionTextBox)
        Me.GroupBox4.Controls.Add(OrientationLabel)
        Me.GroupBox4.Controls.Add(DirectionLabel)
        Me.GroupBox4.Location = New System.Drawing.Point(209, 19)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(200, 168)
        Me.GroupBox4.TabIndex = 49
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Gene information"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.SequenceTextBox)
        Me.GroupBox5.Controls.Add(SequenceLabel)
        Me.GroupBox5.Controls.Add(Me.Direct_repeatsTextBox)
        Me.GroupBox5.Controls.Add(Direct_repeatsLabel)
        Me.GroupBox5.Controls.Add(InsertionLabel)
        Me.GroupBox5.Controls.Add(DeletionLabel)
        Me.GroupBox5.Controls.Add(Me.InsertionTextBox)
        Me.GroupBox5.Controls.Add(Me.DeletionTextBox)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 337)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(403, 150)
        Me.GroupBox5.TabIndex = 50
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Sequence"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Browser_link_for_PCRLabel)
        Me.GroupBox6.Controls.Add(Me.Browser_link_for_PCRTextBox)
        Me.GroupBox6.Controls.Add(Me.Primer_ForTextBox)
        Me.GroupBox6.Controls.Add(Me.Primer_RevTextBox)
        Me.GroupBox6.Controls.Add(Me.TmTextBox)
        Me.GroupBox6.Controls.Add(Primer_RevLabel)
        Me.GroupBox6.Controls.Add(TmLabel)
        Me.GroupBox6.Controls.Add(Primer_ForLabel)
        Me.GroupBox6.Location = New System.Drawing.Point(209, 193)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(200, 138)
        Me.GroupBox6.TabIndex = 51
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "PCR"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(50, 22)
        Me.ToolStripButton2.Text = "Show all"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(917, 596)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.FindToolStrip)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.DemoPREDBindingNavigator)
        Me.Name = "Form1"
        Me.Text = "Search"
        CType(Me.DemoPREDBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DemoPREDBindingNavigator.ResumeLayout(False)
        Me.DemoPREDBindingNavigator.PerformLayout()
        CType(Me.DemoPREDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DemoPREDDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FindToolStrip.ResumeLayout(False)
        Me.FindToolStrip.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.DemoPREDDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DemoPREDDataSet As PRED_demo_.demoPREDDataSet
    Friend WithEvents DemoPREDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DemoPREDTableAdapter As PRED_demo_.demoPREDDataSetTableAdapters.demoPREDTableAdapter
    Friend WithEvents DemoPREDBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DemoPREDBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents FindToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents Original_IDToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Original_IDToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LocusToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LocusToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents AccesionToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents AccesionToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents GeneToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents GeneToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TypeList As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ElementList As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents FamilyList As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ChromosomeList As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents FrequencyList As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Original_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ElementTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FamilyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ChromosomeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LocusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Genome_coordinatesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Browser_linkTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Browser_link_for_PCRTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AccesionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FrequencyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GeneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Gene_positionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StanfordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OrientationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DirectionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SequenceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Direct_repeatsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Primer_ForTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Primer_RevTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TmTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InsertionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DeletionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ReferenceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DemoPREDDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton

End Class
