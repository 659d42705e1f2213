<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.gbDetailLevel = New System.Windows.Forms.GroupBox()
        Me.tbDecalsChance = New System.Windows.Forms.TextBox()
        Me.lblDecalsChance = New System.Windows.Forms.Label()
        Me.tbDecalsSpawnDistanceCutoff = New System.Windows.Forms.TextBox()
        Me.lblDecalsSpawnDistanceCutoff = New System.Windows.Forms.Label()
        Me.tbSwarmHideDistance = New System.Windows.Forms.TextBox()
        Me.lblSwarmHideDistance = New System.Windows.Forms.Label()
        Me.tbStripeHideDistance = New System.Windows.Forms.TextBox()
        Me.lblStripeHideDistance = New System.Windows.Forms.Label()
        Me.tbDimmerHideDistance = New System.Windows.Forms.TextBox()
        Me.lblDimmerHideDistance = New System.Windows.Forms.Label()
        Me.tbDynamicDecalsHideDistance = New System.Windows.Forms.TextBox()
        Me.lblDynamicDecalsHideDistance = New System.Windows.Forms.Label()
        Me.tbDecalsHideDistance = New System.Windows.Forms.TextBox()
        Me.lblDecalsHideDistance = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.gbFoliageQuality = New System.Windows.Forms.GroupBox()
        Me.tbFoliageDistanceScale = New System.Windows.Forms.TextBox()
        Me.lblFoliageDistanceScale = New System.Windows.Forms.Label()
        Me.tbMaxVisibilityDepth = New System.Windows.Forms.TextBox()
        Me.lblMaxVisibilityDepth = New System.Windows.Forms.Label()
        Me.gbGrassQuality = New System.Windows.Forms.GroupBox()
        Me.tbGrassGenerationEfficiency = New System.Windows.Forms.TextBox()
        Me.lblGrassGenerationEfficiency = New System.Windows.Forms.Label()
        Me.tbGrassDistanceScale = New System.Windows.Forms.TextBox()
        Me.lblGrassDistanceScale = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DefaultToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UltraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.gbShadowQuality = New System.Windows.Forms.GroupBox()
        Me.tbMaxTerrainShadowAtlasCount = New System.Windows.Forms.TextBox()
        Me.lblMaxTerrainShadowAtlasCount = New System.Windows.Forms.Label()
        Me.tbCascadeShadowDistanceScale2 = New System.Windows.Forms.TextBox()
        Me.lblCascadeShadowDistanceScale2 = New System.Windows.Forms.Label()
        Me.tbCascadeShadowDistanceScale1 = New System.Windows.Forms.TextBox()
        Me.lblCascadeShadowDistanceScale1 = New System.Windows.Forms.Label()
        Me.tbCascadeShadowDistanceScale0 = New System.Windows.Forms.TextBox()
        Me.lblCascadeShadowDistanceScale0 = New System.Windows.Forms.Label()
        Me.tbCascadeShadowFadeTreshold = New System.Windows.Forms.TextBox()
        Me.lblCascadeShadowFadeTreshold = New System.Windows.Forms.Label()
        Me.tbFoliageShadowDistanceScale = New System.Windows.Forms.TextBox()
        Me.lblFoliageShadowDistanceScale = New System.Windows.Forms.Label()
        Me.gbTextureStreaming = New System.Windows.Forms.GroupBox()
        Me.tbTextureStreamingDistanceLimitSq = New System.Windows.Forms.TextBox()
        Me.lblTextureStreamingDistanceLimitSq = New System.Windows.Forms.Label()
        Me.tbTextureStreamingHeadsDistanceLimitSq = New System.Windows.Forms.TextBox()
        Me.lblTextureStreamingHeadsDistanceLimitSq = New System.Windows.Forms.Label()
        Me.tbTextureStreamingCharacterDistanceLimitSq = New System.Windows.Forms.TextBox()
        Me.lblTextureStreamingCharacterDistanceLimitSq = New System.Windows.Forms.Label()
        Me.tbTextureMemoryBudget = New System.Windows.Forms.TextBox()
        Me.lblTextureMemoryBudget = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnOutput = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DONATEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.llFTT = New System.Windows.Forms.LinkLabel()
        Me.gbDetailLevel.SuspendLayout()
        Me.gbFoliageQuality.SuspendLayout()
        Me.gbGrassQuality.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.gbShadowQuality.SuspendLayout()
        Me.gbTextureStreaming.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(537, 41)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(315, 327)
        Me.TextBox1.TabIndex = 0
        '
        'gbDetailLevel
        '
        Me.gbDetailLevel.Controls.Add(Me.tbDecalsChance)
        Me.gbDetailLevel.Controls.Add(Me.lblDecalsChance)
        Me.gbDetailLevel.Controls.Add(Me.tbDecalsSpawnDistanceCutoff)
        Me.gbDetailLevel.Controls.Add(Me.lblDecalsSpawnDistanceCutoff)
        Me.gbDetailLevel.Controls.Add(Me.tbSwarmHideDistance)
        Me.gbDetailLevel.Controls.Add(Me.lblSwarmHideDistance)
        Me.gbDetailLevel.Controls.Add(Me.tbStripeHideDistance)
        Me.gbDetailLevel.Controls.Add(Me.lblStripeHideDistance)
        Me.gbDetailLevel.Controls.Add(Me.tbDimmerHideDistance)
        Me.gbDetailLevel.Controls.Add(Me.lblDimmerHideDistance)
        Me.gbDetailLevel.Controls.Add(Me.tbDynamicDecalsHideDistance)
        Me.gbDetailLevel.Controls.Add(Me.lblDynamicDecalsHideDistance)
        Me.gbDetailLevel.Controls.Add(Me.tbDecalsHideDistance)
        Me.gbDetailLevel.Controls.Add(Me.lblDecalsHideDistance)
        Me.gbDetailLevel.Location = New System.Drawing.Point(12, 141)
        Me.gbDetailLevel.Name = "gbDetailLevel"
        Me.gbDetailLevel.Size = New System.Drawing.Size(225, 183)
        Me.gbDetailLevel.TabIndex = 1
        Me.gbDetailLevel.TabStop = False
        Me.gbDetailLevel.Text = "Detail Level"
        Me.ToolTip1.SetToolTip(Me.gbDetailLevel, "Related to the draw distance of static decals - normal static environmental object" &
        "s.")
        '
        'tbDecalsChance
        '
        Me.tbDecalsChance.Location = New System.Drawing.Point(168, 149)
        Me.tbDecalsChance.Name = "tbDecalsChance"
        Me.tbDecalsChance.Size = New System.Drawing.Size(36, 20)
        Me.tbDecalsChance.TabIndex = 13
        '
        'lblDecalsChance
        '
        Me.lblDecalsChance.AutoSize = True
        Me.lblDecalsChance.Location = New System.Drawing.Point(17, 152)
        Me.lblDecalsChance.Name = "lblDecalsChance"
        Me.lblDecalsChance.Size = New System.Drawing.Size(77, 13)
        Me.lblDecalsChance.TabIndex = 12
        Me.lblDecalsChance.Text = "DecalsChance"
        Me.ToolTip1.SetToolTip(Me.lblDecalsChance, "Chance that certain attacks will create spawned decals, such as blood puddles. Th" &
        "e higher the more blood spillage.")
        '
        'tbDecalsSpawnDistanceCutoff
        '
        Me.tbDecalsSpawnDistanceCutoff.Location = New System.Drawing.Point(168, 127)
        Me.tbDecalsSpawnDistanceCutoff.Name = "tbDecalsSpawnDistanceCutoff"
        Me.tbDecalsSpawnDistanceCutoff.Size = New System.Drawing.Size(36, 20)
        Me.tbDecalsSpawnDistanceCutoff.TabIndex = 11
        '
        'lblDecalsSpawnDistanceCutoff
        '
        Me.lblDecalsSpawnDistanceCutoff.AutoSize = True
        Me.lblDecalsSpawnDistanceCutoff.Location = New System.Drawing.Point(17, 130)
        Me.lblDecalsSpawnDistanceCutoff.Name = "lblDecalsSpawnDistanceCutoff"
        Me.lblDecalsSpawnDistanceCutoff.Size = New System.Drawing.Size(143, 13)
        Me.lblDecalsSpawnDistanceCutoff.TabIndex = 10
        Me.lblDecalsSpawnDistanceCutoff.Text = "DecalsSpawnDistanceCutoff"
        '
        'tbSwarmHideDistance
        '
        Me.tbSwarmHideDistance.Location = New System.Drawing.Point(168, 105)
        Me.tbSwarmHideDistance.Name = "tbSwarmHideDistance"
        Me.tbSwarmHideDistance.Size = New System.Drawing.Size(36, 20)
        Me.tbSwarmHideDistance.TabIndex = 9
        '
        'lblSwarmHideDistance
        '
        Me.lblSwarmHideDistance.AutoSize = True
        Me.lblSwarmHideDistance.Location = New System.Drawing.Point(17, 108)
        Me.lblSwarmHideDistance.Name = "lblSwarmHideDistance"
        Me.lblSwarmHideDistance.Size = New System.Drawing.Size(103, 13)
        Me.lblSwarmHideDistance.TabIndex = 8
        Me.lblSwarmHideDistance.Text = "SwarmHideDistance"
        Me.ToolTip1.SetToolTip(Me.lblSwarmHideDistance, "HideDistance sets when these objects will disappear.")
        '
        'tbStripeHideDistance
        '
        Me.tbStripeHideDistance.Location = New System.Drawing.Point(168, 83)
        Me.tbStripeHideDistance.Name = "tbStripeHideDistance"
        Me.tbStripeHideDistance.Size = New System.Drawing.Size(36, 20)
        Me.tbStripeHideDistance.TabIndex = 7
        '
        'lblStripeHideDistance
        '
        Me.lblStripeHideDistance.AutoSize = True
        Me.lblStripeHideDistance.Location = New System.Drawing.Point(17, 86)
        Me.lblStripeHideDistance.Name = "lblStripeHideDistance"
        Me.lblStripeHideDistance.Size = New System.Drawing.Size(98, 13)
        Me.lblStripeHideDistance.TabIndex = 6
        Me.lblStripeHideDistance.Text = "StripeHideDistance"
        Me.ToolTip1.SetToolTip(Me.lblStripeHideDistance, "HideDistance sets when these objects will disappear.")
        '
        'tbDimmerHideDistance
        '
        Me.tbDimmerHideDistance.Location = New System.Drawing.Point(168, 61)
        Me.tbDimmerHideDistance.Name = "tbDimmerHideDistance"
        Me.tbDimmerHideDistance.Size = New System.Drawing.Size(36, 20)
        Me.tbDimmerHideDistance.TabIndex = 5
        '
        'lblDimmerHideDistance
        '
        Me.lblDimmerHideDistance.AutoSize = True
        Me.lblDimmerHideDistance.Location = New System.Drawing.Point(17, 64)
        Me.lblDimmerHideDistance.Name = "lblDimmerHideDistance"
        Me.lblDimmerHideDistance.Size = New System.Drawing.Size(106, 13)
        Me.lblDimmerHideDistance.TabIndex = 4
        Me.lblDimmerHideDistance.Text = "DimmerHideDistance"
        Me.ToolTip1.SetToolTip(Me.lblDimmerHideDistance, "HideDistance sets when these objects will disappear.")
        '
        'tbDynamicDecalsHideDistance
        '
        Me.tbDynamicDecalsHideDistance.Location = New System.Drawing.Point(168, 39)
        Me.tbDynamicDecalsHideDistance.Name = "tbDynamicDecalsHideDistance"
        Me.tbDynamicDecalsHideDistance.Size = New System.Drawing.Size(36, 20)
        Me.tbDynamicDecalsHideDistance.TabIndex = 3
        '
        'lblDynamicDecalsHideDistance
        '
        Me.lblDynamicDecalsHideDistance.AutoSize = True
        Me.lblDynamicDecalsHideDistance.Location = New System.Drawing.Point(17, 42)
        Me.lblDynamicDecalsHideDistance.Name = "lblDynamicDecalsHideDistance"
        Me.lblDynamicDecalsHideDistance.Size = New System.Drawing.Size(145, 13)
        Me.lblDynamicDecalsHideDistance.TabIndex = 2
        Me.lblDynamicDecalsHideDistance.Text = "DynamicDecalsHideDistance"
        Me.ToolTip1.SetToolTip(Me.lblDynamicDecalsHideDistance, "HideDistance sets when these objects will disappear like blood spills.")
        '
        'tbDecalsHideDistance
        '
        Me.tbDecalsHideDistance.Location = New System.Drawing.Point(168, 17)
        Me.tbDecalsHideDistance.Name = "tbDecalsHideDistance"
        Me.tbDecalsHideDistance.Size = New System.Drawing.Size(36, 20)
        Me.tbDecalsHideDistance.TabIndex = 1
        '
        'lblDecalsHideDistance
        '
        Me.lblDecalsHideDistance.AutoSize = True
        Me.lblDecalsHideDistance.Location = New System.Drawing.Point(17, 20)
        Me.lblDecalsHideDistance.Name = "lblDecalsHideDistance"
        Me.lblDecalsHideDistance.Size = New System.Drawing.Size(104, 13)
        Me.lblDecalsHideDistance.TabIndex = 0
        Me.lblDecalsHideDistance.Text = "DecalsHideDistance"
        Me.ToolTip1.SetToolTip(Me.lblDecalsHideDistance, "HideDistance sets when these objects will disappear.")
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(630, 379)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'gbFoliageQuality
        '
        Me.gbFoliageQuality.Controls.Add(Me.tbFoliageDistanceScale)
        Me.gbFoliageQuality.Controls.Add(Me.lblFoliageDistanceScale)
        Me.gbFoliageQuality.Controls.Add(Me.tbMaxVisibilityDepth)
        Me.gbFoliageQuality.Controls.Add(Me.lblMaxVisibilityDepth)
        Me.gbFoliageQuality.Location = New System.Drawing.Point(12, 330)
        Me.gbFoliageQuality.Name = "gbFoliageQuality"
        Me.gbFoliageQuality.Size = New System.Drawing.Size(225, 72)
        Me.gbFoliageQuality.TabIndex = 14
        Me.gbFoliageQuality.TabStop = False
        Me.gbFoliageQuality.Text = "Foilage Quality"
        Me.ToolTip1.SetToolTip(Me.gbFoliageQuality, "Will affect everything from tree density to grass quality and draw distance.")
        '
        'tbFoliageDistanceScale
        '
        Me.tbFoliageDistanceScale.Location = New System.Drawing.Point(168, 39)
        Me.tbFoliageDistanceScale.Name = "tbFoliageDistanceScale"
        Me.tbFoliageDistanceScale.Size = New System.Drawing.Size(36, 20)
        Me.tbFoliageDistanceScale.TabIndex = 3
        '
        'lblFoliageDistanceScale
        '
        Me.lblFoliageDistanceScale.AutoSize = True
        Me.lblFoliageDistanceScale.Location = New System.Drawing.Point(17, 42)
        Me.lblFoliageDistanceScale.Name = "lblFoliageDistanceScale"
        Me.lblFoliageDistanceScale.Size = New System.Drawing.Size(110, 13)
        Me.lblFoliageDistanceScale.TabIndex = 2
        Me.lblFoliageDistanceScale.Text = "FoliageDistanceScale"
        Me.ToolTip1.SetToolTip(Me.lblFoliageDistanceScale, "Increase the density of trees and adds more leaves and smaller branches for highe" &
        "r detail.")
        '
        'tbMaxVisibilityDepth
        '
        Me.tbMaxVisibilityDepth.Location = New System.Drawing.Point(168, 17)
        Me.tbMaxVisibilityDepth.Name = "tbMaxVisibilityDepth"
        Me.tbMaxVisibilityDepth.Size = New System.Drawing.Size(36, 20)
        Me.tbMaxVisibilityDepth.TabIndex = 1
        '
        'lblMaxVisibilityDepth
        '
        Me.lblMaxVisibilityDepth.AutoSize = True
        Me.lblMaxVisibilityDepth.Location = New System.Drawing.Point(17, 20)
        Me.lblMaxVisibilityDepth.Name = "lblMaxVisibilityDepth"
        Me.lblMaxVisibilityDepth.Size = New System.Drawing.Size(92, 13)
        Me.lblMaxVisibilityDepth.TabIndex = 0
        Me.lblMaxVisibilityDepth.Text = "MaxVisibilityDepth"
        Me.ToolTip1.SetToolTip(Me.lblMaxVisibilityDepth, "This one reportedly doesn’t do anything with tweaking, the one below is the one y" &
        "ou want for more trees.")
        '
        'gbGrassQuality
        '
        Me.gbGrassQuality.Controls.Add(Me.tbGrassGenerationEfficiency)
        Me.gbGrassQuality.Controls.Add(Me.lblGrassGenerationEfficiency)
        Me.gbGrassQuality.Controls.Add(Me.tbGrassDistanceScale)
        Me.gbGrassQuality.Controls.Add(Me.lblGrassDistanceScale)
        Me.gbGrassQuality.Location = New System.Drawing.Point(243, 35)
        Me.gbGrassQuality.Name = "gbGrassQuality"
        Me.gbGrassQuality.Size = New System.Drawing.Size(288, 72)
        Me.gbGrassQuality.TabIndex = 15
        Me.gbGrassQuality.TabStop = False
        Me.gbGrassQuality.Text = "Grass Quality"
        Me.ToolTip1.SetToolTip(Me.gbGrassQuality, "Changing these is incredible demanding, altering the rendering quality and visibi" &
        "lity of every blade of grass on-screen.")
        '
        'tbGrassGenerationEfficiency
        '
        Me.tbGrassGenerationEfficiency.Location = New System.Drawing.Point(185, 39)
        Me.tbGrassGenerationEfficiency.Name = "tbGrassGenerationEfficiency"
        Me.tbGrassGenerationEfficiency.Size = New System.Drawing.Size(36, 20)
        Me.tbGrassGenerationEfficiency.TabIndex = 3
        '
        'lblGrassGenerationEfficiency
        '
        Me.lblGrassGenerationEfficiency.AutoSize = True
        Me.lblGrassGenerationEfficiency.Location = New System.Drawing.Point(17, 42)
        Me.lblGrassGenerationEfficiency.Name = "lblGrassGenerationEfficiency"
        Me.lblGrassGenerationEfficiency.Size = New System.Drawing.Size(132, 13)
        Me.lblGrassGenerationEfficiency.TabIndex = 2
        Me.lblGrassGenerationEfficiency.Text = "GrassGenerationEfficiency"
        Me.ToolTip1.SetToolTip(Me.lblGrassGenerationEfficiency, "Increases amount of grass when value reduced.")
        '
        'tbGrassDistanceScale
        '
        Me.tbGrassDistanceScale.Location = New System.Drawing.Point(185, 17)
        Me.tbGrassDistanceScale.Name = "tbGrassDistanceScale"
        Me.tbGrassDistanceScale.Size = New System.Drawing.Size(36, 20)
        Me.tbGrassDistanceScale.TabIndex = 1
        '
        'lblGrassDistanceScale
        '
        Me.lblGrassDistanceScale.AutoSize = True
        Me.lblGrassDistanceScale.Location = New System.Drawing.Point(17, 20)
        Me.lblGrassDistanceScale.Name = "lblGrassDistanceScale"
        Me.lblGrassDistanceScale.Size = New System.Drawing.Size(103, 13)
        Me.lblGrassDistanceScale.TabIndex = 0
        Me.lblGrassDistanceScale.Text = "GrassDistanceScale"
        Me.ToolTip1.SetToolTip(Me.lblGrassDistanceScale, "Up to 6 is going to be too demanding, but 3 or 4 could give you a visual boost wi" &
        "thout too detrimental a hit.")
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem, Me.DONATEToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(865, 24)
        Me.MenuStrip1.TabIndex = 16
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DefaultToolStripMenuItem, Me.UltraToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'DefaultToolStripMenuItem
        '
        Me.DefaultToolStripMenuItem.Name = "DefaultToolStripMenuItem"
        Me.DefaultToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DefaultToolStripMenuItem.Text = "Default"
        '
        'UltraToolStripMenuItem
        '
        Me.UltraToolStripMenuItem.Name = "UltraToolStripMenuItem"
        Me.UltraToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.UltraToolStripMenuItem.Text = "Ultra"
        '
        'gbShadowQuality
        '
        Me.gbShadowQuality.Controls.Add(Me.tbFoliageShadowDistanceScale)
        Me.gbShadowQuality.Controls.Add(Me.lblFoliageShadowDistanceScale)
        Me.gbShadowQuality.Controls.Add(Me.tbMaxTerrainShadowAtlasCount)
        Me.gbShadowQuality.Controls.Add(Me.lblMaxTerrainShadowAtlasCount)
        Me.gbShadowQuality.Controls.Add(Me.tbCascadeShadowDistanceScale2)
        Me.gbShadowQuality.Controls.Add(Me.lblCascadeShadowDistanceScale2)
        Me.gbShadowQuality.Controls.Add(Me.tbCascadeShadowDistanceScale1)
        Me.gbShadowQuality.Controls.Add(Me.lblCascadeShadowDistanceScale1)
        Me.gbShadowQuality.Controls.Add(Me.tbCascadeShadowDistanceScale0)
        Me.gbShadowQuality.Controls.Add(Me.lblCascadeShadowDistanceScale0)
        Me.gbShadowQuality.Controls.Add(Me.tbCascadeShadowFadeTreshold)
        Me.gbShadowQuality.Controls.Add(Me.lblCascadeShadowFadeTreshold)
        Me.gbShadowQuality.Location = New System.Drawing.Point(243, 117)
        Me.gbShadowQuality.Name = "gbShadowQuality"
        Me.gbShadowQuality.Size = New System.Drawing.Size(288, 160)
        Me.gbShadowQuality.TabIndex = 14
        Me.gbShadowQuality.TabStop = False
        Me.gbShadowQuality.Text = "Shadow Quailty"
        Me.ToolTip1.SetToolTip(Me.gbShadowQuality, "In-game Shadow Quality")
        '
        'tbMaxTerrainShadowAtlasCount
        '
        Me.tbMaxTerrainShadowAtlasCount.Location = New System.Drawing.Point(185, 105)
        Me.tbMaxTerrainShadowAtlasCount.Name = "tbMaxTerrainShadowAtlasCount"
        Me.tbMaxTerrainShadowAtlasCount.Size = New System.Drawing.Size(36, 20)
        Me.tbMaxTerrainShadowAtlasCount.TabIndex = 9
        '
        'lblMaxTerrainShadowAtlasCount
        '
        Me.lblMaxTerrainShadowAtlasCount.AutoSize = True
        Me.lblMaxTerrainShadowAtlasCount.Location = New System.Drawing.Point(17, 108)
        Me.lblMaxTerrainShadowAtlasCount.Name = "lblMaxTerrainShadowAtlasCount"
        Me.lblMaxTerrainShadowAtlasCount.Size = New System.Drawing.Size(150, 13)
        Me.lblMaxTerrainShadowAtlasCount.TabIndex = 8
        Me.lblMaxTerrainShadowAtlasCount.Text = "MaxTerrainShadowAtlasCount"
        Me.ToolTip1.SetToolTip(Me.lblMaxTerrainShadowAtlasCount, "Increasing this value will have a slight improvement on terrain shadow quality.")
        '
        'tbCascadeShadowDistanceScale2
        '
        Me.tbCascadeShadowDistanceScale2.Location = New System.Drawing.Point(185, 83)
        Me.tbCascadeShadowDistanceScale2.Name = "tbCascadeShadowDistanceScale2"
        Me.tbCascadeShadowDistanceScale2.Size = New System.Drawing.Size(36, 20)
        Me.tbCascadeShadowDistanceScale2.TabIndex = 7
        '
        'lblCascadeShadowDistanceScale2
        '
        Me.lblCascadeShadowDistanceScale2.AutoSize = True
        Me.lblCascadeShadowDistanceScale2.Location = New System.Drawing.Point(17, 86)
        Me.lblCascadeShadowDistanceScale2.Name = "lblCascadeShadowDistanceScale2"
        Me.lblCascadeShadowDistanceScale2.Size = New System.Drawing.Size(163, 13)
        Me.lblCascadeShadowDistanceScale2.TabIndex = 6
        Me.lblCascadeShadowDistanceScale2.Text = "CascadeShadowDistanceScale2"
        Me.ToolTip1.SetToolTip(Me.lblCascadeShadowDistanceScale2, "Increasing this value will have an improvement on shadow quality and shadow visib" &
        "ility.")
        '
        'tbCascadeShadowDistanceScale1
        '
        Me.tbCascadeShadowDistanceScale1.Location = New System.Drawing.Point(185, 61)
        Me.tbCascadeShadowDistanceScale1.Name = "tbCascadeShadowDistanceScale1"
        Me.tbCascadeShadowDistanceScale1.Size = New System.Drawing.Size(36, 20)
        Me.tbCascadeShadowDistanceScale1.TabIndex = 5
        '
        'lblCascadeShadowDistanceScale1
        '
        Me.lblCascadeShadowDistanceScale1.AutoSize = True
        Me.lblCascadeShadowDistanceScale1.Location = New System.Drawing.Point(17, 64)
        Me.lblCascadeShadowDistanceScale1.Name = "lblCascadeShadowDistanceScale1"
        Me.lblCascadeShadowDistanceScale1.Size = New System.Drawing.Size(163, 13)
        Me.lblCascadeShadowDistanceScale1.TabIndex = 4
        Me.lblCascadeShadowDistanceScale1.Text = "CascadeShadowDistanceScale1"
        Me.ToolTip1.SetToolTip(Me.lblCascadeShadowDistanceScale1, "Increasing this value will have an improvement on mid-range shadow quality and vis" &
        "ibility.")
        '
        'tbCascadeShadowDistanceScale0
        '
        Me.tbCascadeShadowDistanceScale0.Location = New System.Drawing.Point(185, 39)
        Me.tbCascadeShadowDistanceScale0.Name = "tbCascadeShadowDistanceScale0"
        Me.tbCascadeShadowDistanceScale0.Size = New System.Drawing.Size(36, 20)
        Me.tbCascadeShadowDistanceScale0.TabIndex = 3
        '
        'lblCascadeShadowDistanceScale0
        '
        Me.lblCascadeShadowDistanceScale0.AutoSize = True
        Me.lblCascadeShadowDistanceScale0.Location = New System.Drawing.Point(17, 42)
        Me.lblCascadeShadowDistanceScale0.Name = "lblCascadeShadowDistanceScale0"
        Me.lblCascadeShadowDistanceScale0.Size = New System.Drawing.Size(163, 13)
        Me.lblCascadeShadowDistanceScale0.TabIndex = 2
        Me.lblCascadeShadowDistanceScale0.Text = "CascadeShadowDistanceScale0"
        Me.ToolTip1.SetToolTip(Me.lblCascadeShadowDistanceScale0, "Increasing this value will have an improvement on close-range shadow quality.")
        '
        'tbCascadeShadowFadeTreshold
        '
        Me.tbCascadeShadowFadeTreshold.Location = New System.Drawing.Point(185, 17)
        Me.tbCascadeShadowFadeTreshold.Name = "tbCascadeShadowFadeTreshold"
        Me.tbCascadeShadowFadeTreshold.Size = New System.Drawing.Size(36, 20)
        Me.tbCascadeShadowFadeTreshold.TabIndex = 1
        '
        'lblCascadeShadowFadeTreshold
        '
        Me.lblCascadeShadowFadeTreshold.AutoSize = True
        Me.lblCascadeShadowFadeTreshold.Location = New System.Drawing.Point(17, 20)
        Me.lblCascadeShadowFadeTreshold.Name = "lblCascadeShadowFadeTreshold"
        Me.lblCascadeShadowFadeTreshold.Size = New System.Drawing.Size(153, 13)
        Me.lblCascadeShadowFadeTreshold.TabIndex = 0
        Me.lblCascadeShadowFadeTreshold.Text = "CascadeShadowFadeTreshold"
        Me.ToolTip1.SetToolTip(Me.lblCascadeShadowFadeTreshold, "Decrease this value will improve the maximum draw distance for shadows.")
        '
        'tbFoliageShadowDistanceScale
        '
        Me.tbFoliageShadowDistanceScale.Location = New System.Drawing.Point(185, 127)
        Me.tbFoliageShadowDistanceScale.Name = "tbFoliageShadowDistanceScale"
        Me.tbFoliageShadowDistanceScale.Size = New System.Drawing.Size(36, 20)
        Me.tbFoliageShadowDistanceScale.TabIndex = 15
        '
        'lblFoliageShadowDistanceScale
        '
        Me.lblFoliageShadowDistanceScale.AutoSize = True
        Me.lblFoliageShadowDistanceScale.Location = New System.Drawing.Point(17, 130)
        Me.lblFoliageShadowDistanceScale.Name = "lblFoliageShadowDistanceScale"
        Me.lblFoliageShadowDistanceScale.Size = New System.Drawing.Size(149, 13)
        Me.lblFoliageShadowDistanceScale.TabIndex = 14
        Me.lblFoliageShadowDistanceScale.Text = "FoliageShadowDistanceScale"
        Me.ToolTip1.SetToolTip(Me.lblFoliageShadowDistanceScale, "This is determined by Foliage Visibility Range in-game, but can be modified here " &
        "to a greater degree.")
        '
        'gbTextureStreaming
        '
        Me.gbTextureStreaming.Controls.Add(Me.tbTextureStreamingDistanceLimitSq)
        Me.gbTextureStreaming.Controls.Add(Me.lblTextureStreamingDistanceLimitSq)
        Me.gbTextureStreaming.Controls.Add(Me.tbTextureStreamingHeadsDistanceLimitSq)
        Me.gbTextureStreaming.Controls.Add(Me.lblTextureStreamingHeadsDistanceLimitSq)
        Me.gbTextureStreaming.Controls.Add(Me.tbTextureStreamingCharacterDistanceLimitSq)
        Me.gbTextureStreaming.Controls.Add(Me.lblTextureStreamingCharacterDistanceLimitSq)
        Me.gbTextureStreaming.Controls.Add(Me.tbTextureMemoryBudget)
        Me.gbTextureStreaming.Controls.Add(Me.lblTextureMemoryBudget)
        Me.gbTextureStreaming.Location = New System.Drawing.Point(243, 287)
        Me.gbTextureStreaming.Name = "gbTextureStreaming"
        Me.gbTextureStreaming.Size = New System.Drawing.Size(288, 115)
        Me.gbTextureStreaming.TabIndex = 16
        Me.gbTextureStreaming.TabStop = False
        Me.gbTextureStreaming.Text = "Texture Streaming"
        Me.ToolTip1.SetToolTip(Me.gbTextureStreaming, "Relates to texture streaming to your GPU. If your graphics card doesn’t have its " &
        "VRAM maximised then you could find some joy here.")
        '
        'tbTextureStreamingDistanceLimitSq
        '
        Me.tbTextureStreamingDistanceLimitSq.Location = New System.Drawing.Point(232, 83)
        Me.tbTextureStreamingDistanceLimitSq.Name = "tbTextureStreamingDistanceLimitSq"
        Me.tbTextureStreamingDistanceLimitSq.Size = New System.Drawing.Size(36, 20)
        Me.tbTextureStreamingDistanceLimitSq.TabIndex = 7
        '
        'lblTextureStreamingDistanceLimitSq
        '
        Me.lblTextureStreamingDistanceLimitSq.AutoSize = True
        Me.lblTextureStreamingDistanceLimitSq.Location = New System.Drawing.Point(17, 86)
        Me.lblTextureStreamingDistanceLimitSq.Name = "lblTextureStreamingDistanceLimitSq"
        Me.lblTextureStreamingDistanceLimitSq.Size = New System.Drawing.Size(166, 13)
        Me.lblTextureStreamingDistanceLimitSq.TabIndex = 6
        Me.lblTextureStreamingDistanceLimitSq.Text = "TextureStreamingDistanceLimitSq"
        Me.ToolTip1.SetToolTip(Me.lblTextureStreamingDistanceLimitSq, "Relating to the distance at which characters and heads are loaded onto the availa" &
        "ble memory.")
        '
        'tbTextureStreamingHeadsDistanceLimitSq
        '
        Me.tbTextureStreamingHeadsDistanceLimitSq.Location = New System.Drawing.Point(232, 61)
        Me.tbTextureStreamingHeadsDistanceLimitSq.Name = "tbTextureStreamingHeadsDistanceLimitSq"
        Me.tbTextureStreamingHeadsDistanceLimitSq.Size = New System.Drawing.Size(36, 20)
        Me.tbTextureStreamingHeadsDistanceLimitSq.TabIndex = 5
        '
        'lblTextureStreamingHeadsDistanceLimitSq
        '
        Me.lblTextureStreamingHeadsDistanceLimitSq.AutoSize = True
        Me.lblTextureStreamingHeadsDistanceLimitSq.Location = New System.Drawing.Point(17, 64)
        Me.lblTextureStreamingHeadsDistanceLimitSq.Name = "lblTextureStreamingHeadsDistanceLimitSq"
        Me.lblTextureStreamingHeadsDistanceLimitSq.Size = New System.Drawing.Size(197, 13)
        Me.lblTextureStreamingHeadsDistanceLimitSq.TabIndex = 4
        Me.lblTextureStreamingHeadsDistanceLimitSq.Text = "TextureStreamingHeadsDistanceLimitSq"
        Me.ToolTip1.SetToolTip(Me.lblTextureStreamingHeadsDistanceLimitSq, "Relating to the distance at which characters and heads are loaded onto the availa" &
        "ble memory.")
        '
        'tbTextureStreamingCharacterDistanceLimitSq
        '
        Me.tbTextureStreamingCharacterDistanceLimitSq.Location = New System.Drawing.Point(232, 39)
        Me.tbTextureStreamingCharacterDistanceLimitSq.Name = "tbTextureStreamingCharacterDistanceLimitSq"
        Me.tbTextureStreamingCharacterDistanceLimitSq.Size = New System.Drawing.Size(36, 20)
        Me.tbTextureStreamingCharacterDistanceLimitSq.TabIndex = 3
        '
        'lblTextureStreamingCharacterDistanceLimitSq
        '
        Me.lblTextureStreamingCharacterDistanceLimitSq.AutoSize = True
        Me.lblTextureStreamingCharacterDistanceLimitSq.Location = New System.Drawing.Point(17, 42)
        Me.lblTextureStreamingCharacterDistanceLimitSq.Name = "lblTextureStreamingCharacterDistanceLimitSq"
        Me.lblTextureStreamingCharacterDistanceLimitSq.Size = New System.Drawing.Size(212, 13)
        Me.lblTextureStreamingCharacterDistanceLimitSq.TabIndex = 2
        Me.lblTextureStreamingCharacterDistanceLimitSq.Text = "TextureStreamingCharacterDistanceLimitSq"
        Me.ToolTip1.SetToolTip(Me.lblTextureStreamingCharacterDistanceLimitSq, "Relating to the distance at which characters and heads are loaded onto the availa" &
        "ble memory.")
        '
        'tbTextureMemoryBudget
        '
        Me.tbTextureMemoryBudget.Location = New System.Drawing.Point(232, 17)
        Me.tbTextureMemoryBudget.Name = "tbTextureMemoryBudget"
        Me.tbTextureMemoryBudget.Size = New System.Drawing.Size(36, 20)
        Me.tbTextureMemoryBudget.TabIndex = 1
        '
        'lblTextureMemoryBudget
        '
        Me.lblTextureMemoryBudget.AutoSize = True
        Me.lblTextureMemoryBudget.Location = New System.Drawing.Point(17, 20)
        Me.lblTextureMemoryBudget.Name = "lblTextureMemoryBudget"
        Me.lblTextureMemoryBudget.Size = New System.Drawing.Size(114, 13)
        Me.lblTextureMemoryBudget.TabIndex = 0
        Me.lblTextureMemoryBudget.Text = "TextureMemoryBudget"
        Me.ToolTip1.SetToolTip(Me.lblTextureMemoryBudget, "Determines how many textures are stored on the video memory, reducing texture load" &
        "-in.")
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.w3wordsprogrambtg300
        Me.PictureBox1.Location = New System.Drawing.Point(12, 27)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(225, 108)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'btnOutput
        '
        Me.btnOutput.Location = New System.Drawing.Point(537, 379)
        Me.btnOutput.Name = "btnOutput"
        Me.btnOutput.Size = New System.Drawing.Size(75, 23)
        Me.btnOutput.TabIndex = 17
        Me.btnOutput.Text = "Output"
        Me.btnOutput.UseVisualStyleBackColor = True
        '
        'DONATEToolStripMenuItem
        '
        Me.DONATEToolStripMenuItem.BackColor = System.Drawing.Color.Firebrick
        Me.DONATEToolStripMenuItem.ForeColor = System.Drawing.SystemColors.Window
        Me.DONATEToolStripMenuItem.Name = "DONATEToolStripMenuItem"
        Me.DONATEToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.DONATEToolStripMenuItem.Text = "DONATE"
        '
        'llFTT
        '
        Me.llFTT.AutoSize = True
        Me.llFTT.Location = New System.Drawing.Point(722, 384)
        Me.llFTT.Name = "llFTT"
        Me.llFTT.Size = New System.Drawing.Size(130, 13)
        Me.llFTT.TabIndex = 43
        Me.llFTT.TabStop = True
        Me.llFTT.Text = "TweakSite.example"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(865, 414)
        Me.Controls.Add(Me.llFTT)
        Me.Controls.Add(Me.btnOutput)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.gbTextureStreaming)
        Me.Controls.Add(Me.gbShadowQuality)
        Me.Controls.Add(Me.gbGrassQuality)
        Me.Controls.Add(Me.gbFoliageQuality)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.gbDetailLevel)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MainForm"
        Me.Text = "The Witcher 3 Tweaks"
        Me.gbDetailLevel.ResumeLayout(False)
        Me.gbDetailLevel.PerformLayout()
        Me.gbFoliageQuality.ResumeLayout(False)
        Me.gbFoliageQuality.PerformLayout()
        Me.gbGrassQuality.ResumeLayout(False)
        Me.gbGrassQuality.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.gbShadowQuality.ResumeLayout(False)
        Me.gbShadowQuality.PerformLayout()
        Me.gbTextureStreaming.ResumeLayout(False)
        Me.gbTextureStreaming.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents gbDetailLevel As GroupBox
    Friend WithEvents tbDecalsHideDistance As TextBox
    Friend WithEvents lblDecalsHideDistance As Label
    Friend WithEvents tbDynamicDecalsHideDistance As TextBox
    Friend WithEvents lblDynamicDecalsHideDistance As Label
    Friend WithEvents btnSave As Button
    Friend WithEvents tbDimmerHideDistance As TextBox
    Friend WithEvents lblDimmerHideDistance As Label
    Friend WithEvents tbSwarmHideDistance As TextBox
    Friend WithEvents lblSwarmHideDistance As Label
    Friend WithEvents tbStripeHideDistance As TextBox
    Friend WithEvents lblStripeHideDistance As Label
    Friend WithEvents tbDecalsChance As TextBox
    Friend WithEvents lblDecalsChance As Label
    Friend WithEvents tbDecalsSpawnDistanceCutoff As TextBox
    Friend WithEvents lblDecalsSpawnDistanceCutoff As Label
    Friend WithEvents gbFoliageQuality As GroupBox
    Friend WithEvents tbFoliageDistanceScale As TextBox
    Friend WithEvents lblFoliageDistanceScale As Label
    Friend WithEvents tbMaxVisibilityDepth As TextBox
    Friend WithEvents lblMaxVisibilityDepth As Label
    Friend WithEvents gbGrassQuality As GroupBox
    Friend WithEvents tbGrassGenerationEfficiency As TextBox
    Friend WithEvents lblGrassGenerationEfficiency As Label
    Friend WithEvents tbGrassDistanceScale As TextBox
    Friend WithEvents lblGrassDistanceScale As Label
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents OptionsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DefaultToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UltraToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents gbShadowQuality As GroupBox
    Friend WithEvents tbFoliageShadowDistanceScale As TextBox
    Friend WithEvents lblFoliageShadowDistanceScale As Label
    Friend WithEvents tbMaxTerrainShadowAtlasCount As TextBox
    Friend WithEvents lblMaxTerrainShadowAtlasCount As Label
    Friend WithEvents tbCascadeShadowDistanceScale2 As TextBox
    Friend WithEvents lblCascadeShadowDistanceScale2 As Label
    Friend WithEvents tbCascadeShadowDistanceScale1 As TextBox
    Friend WithEvents lblCascadeShadowDistanceScale1 As Label
    Friend WithEvents tbCascadeShadowDistanceScale0 As TextBox
    Friend WithEvents lblCascadeShadowDistanceScale0 As Label
    Friend WithEvents tbCascadeShadowFadeTreshold As TextBox
    Friend WithEvents lblCascadeShadowFadeTreshold As Label
    Friend WithEvents gbTextureStreaming As GroupBox
    Friend WithEvents tbTextureStreamingDistanceLimitSq As TextBox
    Friend WithEvents lblTextureStreamingDistanceLimitSq As Label
    Friend WithEvents tbTextureStreamingHeadsDistanceLimitSq As TextBox
    Friend WithEvents lblTextureStreamingHeadsDistanceLimitSq As Label
    Friend WithEvents tbTextureStreamingCharacterDistanceLimitSq As TextBox
    Friend WithEvents lblTextureStreamingCharacterDistanceLimitSq As Label
    Friend WithEvents tbTextureMemoryBudget As TextBox
    Friend WithEvents lblTextureMemoryBudget As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents btnOutput As Button
    Friend WithEvents DONATEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents llFTT As LinkLabel
End Class
