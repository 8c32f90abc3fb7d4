Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

#Region "Methods InitializeComponent1"
    ''' <summary>
    ''' InitializeComponent1 part10
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'DataGridViewTextBoxColumn424
        '
        Me.DataGridViewTextBoxColumn424.Name = "DataGridViewTextBoxColumn424"
        Me.DataGridViewTextBoxColumn424.Width = 50
        '
        'DataGridViewTextBoxColumn425
        '
        Me.DataGridViewTextBoxColumn425.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn425.Name = "DataGridViewTextBoxColumn425"
        Me.DataGridViewTextBoxColumn425.Width = 50
        '
        'DataGridViewTextBoxColumn426
        '
        Me.DataGridViewTextBoxColumn426.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn426.Name = "DataGridViewTextBoxColumn426"
        Me.DataGridViewTextBoxColumn426.Width = 50
        '
        'DataGridViewTextBoxColumn427
        '
        Me.DataGridViewTextBoxColumn427.HeaderText = "Updated"
        Me.DataGridViewTextBoxColumn427.Name = "DataGridViewTextBoxColumn427"
        Me.DataGridViewTextBoxColumn427.Width = 50
        '
        'DataGridViewTextBoxColumn428
        '
        Me.DataGridViewTextBoxColumn428.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn428.Name = "DataGridViewTextBoxColumn428"
        '
        'DataGridViewCheckBoxColumn85
        '
        Me.DataGridViewCheckBoxColumn85.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn85.Name = "DataGridViewCheckBoxColumn85"
        Me.DataGridViewCheckBoxColumn85.Width = 50
        '
        'DataGridViewTextBoxColumn429
        '
        Me.DataGridViewTextBoxColumn429.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn429.Name = "DataGridViewTextBoxColumn429"
        '
        'DataGridViewTextBoxColumn430
        '
        Me.DataGridViewTextBoxColumn430.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn430.Name = "DataGridViewTextBoxColumn430"
        '
        'DataGridViewCheckBoxColumn86
        '
        Me.DataGridViewCheckBoxColumn86.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn86.Name = "DataGridViewCheckBoxColumn86"
        '
        'DataGridViewTextBoxColumn431
        '
        Me.DataGridViewTextBoxColumn431.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn431.Name = "DataGridViewTextBoxColumn431"
        Me.DataGridViewTextBoxColumn431.Width = 250
        '
        'DataGridViewTextBoxColumn432
        '
        Me.DataGridViewTextBoxColumn432.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn432.Name = "DataGridViewTextBoxColumn432"
        Me.DataGridViewTextBoxColumn432.Width = 150
        '
        'DataGridViewTextBoxColumn433
        '
        Me.DataGridViewTextBoxColumn433.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn433.Name = "DataGridViewTextBoxColumn433"
        Me.DataGridViewTextBoxColumn433.Width = 150
        '
        'DataGridViewTextBoxColumn434
        '
        Me.DataGridViewTextBoxColumn434.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn434.Name = "DataGridViewTextBoxColumn434"
        Me.DataGridViewTextBoxColumn434.Width = 50
        '
        'DataGridViewTextBoxColumn435
        '
        Me.DataGridViewTextBoxColumn435.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn435.Name = "DataGridViewTextBoxColumn435"
        Me.DataGridViewTextBoxColumn435.Width = 50
        '
        'DataGridViewTextBoxColumn436
        '
        Me.DataGridViewTextBoxColumn436.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn436.Name = "DataGridViewTextBoxColumn436"
        Me.DataGridViewTextBoxColumn436.Width = 50
        '
        'DataGridViewTextBoxColumn437
        '
        Me.DataGridViewTextBoxColumn437.HeaderText = "Updated"
        Me.DataGridViewTextBoxColumn437.Name = "DataGridViewTextBoxColumn437"
        Me.DataGridViewTextBoxColumn437.Width = 50
        '
        'DataGridViewTextBoxColumn438
        '
        Me.DataGridViewTextBoxColumn438.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn438.Name = "DataGridViewTextBoxColumn438"
        '
        'DataGridViewCheckBoxColumn87
        '
        Me.DataGridViewCheckBoxColumn87.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn87.Name = "DataGridViewCheckBoxColumn87"
        Me.DataGridViewCheckBoxColumn87.Width = 50
        '
        'DataGridViewTextBoxColumn439
        '
        Me.DataGridViewTextBoxColumn439.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn439.Name = "DataGridViewTextBoxColumn439"
        '
        'DataGridViewTextBoxColumn440
        '
        Me.DataGridViewTextBoxColumn440.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn440.Name = "DataGridViewTextBoxColumn440"
        '
        'DataGridViewCheckBoxColumn88
        '
        Me.DataGridViewCheckBoxColumn88.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn88.Name = "DataGridViewCheckBoxColumn88"
        '
        'DataGridViewTextBoxColumn441
        '
        Me.DataGridViewTextBoxColumn441.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn441.Name = "DataGridViewTextBoxColumn441"
        Me.DataGridViewTextBoxColumn441.Width = 250
        '
        'DataGridViewTextBoxColumn442
        '
        Me.DataGridViewTextBoxColumn442.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn442.Name = "DataGridViewTextBoxColumn442"
        Me.DataGridViewTextBoxColumn442.Width = 150
        '
        'DataGridViewTextBoxColumn443
        '
        Me.DataGridViewTextBoxColumn443.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn443.Name = "DataGridViewTextBoxColumn443"
        Me.DataGridViewTextBoxColumn443.Width = 150
        '
        'DataGridViewTextBoxColumn444
        '
        Me.DataGridViewTextBoxColumn444.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn444.Name = "DataGridViewTextBoxColumn444"
        Me.DataGridViewTextBoxColumn444.Width = 50
        '
        'DataGridViewTextBoxColumn445
        '
        Me.DataGridViewTextBoxColumn445.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn445.Name = "DataGridViewTextBoxColumn445"
        Me.DataGridViewTextBoxColumn445.Width = 50
        '
        'DataGridViewTextBoxColumn446
        '
        Me.DataGridViewTextBoxColumn446.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn446.Name = "DataGridViewTextBoxColumn446"
        Me.DataGridViewTextBoxColumn446.Width = 50
        '
        'DataGridViewTextBoxColumn447
        '
        Me.DataGridViewTextBoxColumn447.HeaderText = "Updated"
        Me.DataGridViewTextBoxColumn447.Name = "DataGridViewTextBoxColumn447"
        Me.DataGridViewTextBoxColumn447.Width = 50
        '
        'DataGridViewTextBoxColumn448
        '
        Me.DataGridViewTextBoxColumn448.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn448.Name = "DataGridViewTextBoxColumn448"
        '
        'DataGridViewCheckBoxColumn89
        '
        Me.DataGridViewCheckBoxColumn89.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn89.Name = "DataGridViewCheckBoxColumn89"
        Me.DataGridViewCheckBoxColumn89.Width = 50
        '
        'DataGridViewTextBoxColumn459
        '
        Me.DataGridViewTextBoxColumn459.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn459.Name = "DataGridViewTextBoxColumn459"
        '
        'DataGridViewTextBoxColumn470
        '
        Me.DataGridViewTextBoxColumn470.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn470.Name = "DataGridViewTextBoxColumn470"
        '
        'DataGridViewCheckBoxColumn94
        '
        Me.DataGridViewCheckBoxColumn94.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn94.Name = "DataGridViewCheckBoxColumn94"
        '
        'DataGridViewTextBoxColumn471
        '
        Me.DataGridViewTextBoxColumn471.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn471.Name = "DataGridViewTextBoxColumn471"
        Me.DataGridViewTextBoxColumn471.Width = 250
        '
        'DataGridViewTextBoxColumn472
        '
        Me.DataGridViewTextBoxColumn472.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn472.Name = "DataGridViewTextBoxColumn472"
        Me.DataGridViewTextBoxColumn472.Width = 150
        '
        'DataGridViewTextBoxColumn473
        '
        Me.DataGridViewTextBoxColumn473.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn473.Name = "DataGridViewTextBoxColumn473"
        Me.DataGridViewTextBoxColumn473.Width = 150
        '
        'DataGridViewTextBoxColumn474
        '
        Me.DataGridViewTextBoxColumn474.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn474.Name = "DataGridViewTextBoxColumn474"
        Me.DataGridViewTextBoxColumn474.Width = 50
        '
        'DataGridViewTextBoxColumn475
        '
        Me.DataGridViewTextBoxColumn475.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn475.Name = "DataGridViewTextBoxColumn475"
        Me.DataGridViewTextBoxColumn475.Width = 50
        '
        'DataGridViewTextBoxColumn476
        '
        Me.DataGridViewTextBoxColumn476.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn476.Name = "DataGridViewTextBoxColumn476"
        Me.DataGridViewTextBoxColumn476.Width = 50
        '
        'DataGridViewTextBoxColumn477
        '
        Me.DataGridViewTextBoxColumn477.HeaderText = "Updated"
        Me.DataGridViewTextBoxColumn477.Name = "DataGridViewTextBoxColumn477"
        Me.DataGridViewTextBoxColumn477.Width = 50
        '
        'DataGridViewTextBoxColumn478
        '
        Me.DataGridViewTextBoxColumn478.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn478.Name = "DataGridViewTextBoxColumn478"
        '
        'DataGridViewCheckBoxColumn95
        '
        Me.DataGridViewCheckBoxColumn95.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn95.Name = "DataGridViewCheckBoxColumn95"
        Me.DataGridViewCheckBoxColumn95.Width = 50
        '
        'DataGridViewTextBoxColumn479
        '
        Me.DataGridViewTextBoxColumn479.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn479.Name = "DataGridViewTextBoxColumn479"
        '
        'DataGridViewTextBoxColumn480
        '
        Me.DataGridViewTextBoxColumn480.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn480.Name = "DataGridViewTextBoxColumn480"
        '
        'DataGridViewCheckBoxColumn96
        '
        Me.DataGridViewCheckBoxColumn96.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn96.Name = "DataGridViewCheckBoxColumn96"
        '
        'DataGridViewTextBoxColumn481
        '
        Me.DataGridViewTextBoxColumn481.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn481.Name = "DataGridViewTextBoxColumn481"
        Me.DataGridViewTextBoxColumn481.Width = 250
        '
        'DataGridViewTextBoxColumn482
        '
        Me.DataGridViewTextBoxColumn482.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn482.Name = "DataGridViewTextBoxColumn482"
        Me.DataGridViewTextBoxColumn482.Width = 150
        '
        'DataGridViewTextBoxColumn483
        '
        Me.DataGridViewTextBoxColumn483.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn483.Name = "DataGridViewTextBoxColumn483"
        Me.DataGridViewTextBoxColumn483.Width = 150
        '
        'DataGridViewTextBoxColumn484
        '
        Me.DataGridViewTextBoxColumn484.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn484.Name = "DataGridViewTextBoxColumn484"
        Me.DataGridViewTextBoxColumn484.Width = 50
        '
        'DataGridViewTextBoxColumn485
        '
        Me.DataGridViewTextBoxColumn485.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn485.Name = "DataGridViewTextBoxColumn485"
        Me.DataGridViewTextBoxColumn485.Width = 50
        '
        'DataGridViewTextBoxColumn486
        '
        Me.DataGridViewTextBoxColumn486.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn486.Name = "DataGridViewTextBoxColumn486"
        Me.DataGridViewTextBoxColumn486.Width = 50
        '
        'DataGridViewTextBoxColumn487
        '
        Me.DataGridViewTextBoxColumn487.HeaderText = "Updated"
        Me.DataGridViewTextBoxColumn487.Name = "DataGridViewTextBoxColumn487"
        Me.DataGridViewTextBoxColumn487.Width = 50
        '
        'DataGridViewTextBoxColumn488
        '
        Me.DataGridViewTextBoxColumn488.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn488.Name = "DataGridViewTextBoxColumn488"
        '
        'DataGridViewCheckBoxColumn97
        '
        Me.DataGridViewCheckBoxColumn97.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn97.Name = "DataGridViewCheckBoxColumn97"
        Me.DataGridViewCheckBoxColumn97.Width = 50
        '
        'DataGridViewTextBoxColumn489
        '
        Me.DataGridViewTextBoxColumn489.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn489.Name = "DataGridViewTextBoxColumn489"
        '
        'DataGridViewTextBoxColumn490
        '
        Me.DataGridViewTextBoxColumn490.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn490.Name = "DataGridViewTextBoxColumn490"
        '
        'DataGridViewCheckBoxColumn98
        '
        Me.DataGridViewCheckBoxColumn98.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn98.Name = "DataGridViewCheckBoxColumn98"
        '
        'DataGridViewTextBoxColumn491
        '
        Me.DataGridViewTextBoxColumn491.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn491.Name = "DataGridViewTextBoxColumn491"
        Me.DataGridViewTextBoxColumn491.Width = 250
        '
        'DataGridViewTextBoxColumn492
        '
        Me.DataGridViewTextBoxColumn492.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn492.Name = "DataGridViewTextBoxColumn492"
        Me.DataGridViewTextBoxColumn492.Width = 150
        '
        'DataGridViewTextBoxColumn493
        '
        Me.DataGridViewTextBoxColumn493.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn493.Name = "DataGridViewTextBoxColumn493"
        Me.DataGridViewTextBoxColumn493.Width = 150
        '
        'DataGridViewTextBoxColumn494
        '
        Me.DataGridViewTextBoxColumn494.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn494.Name = "DataGridViewTextBoxColumn494"
        Me.DataGridViewTextBoxColumn494.Width = 50
        '
        'DataGridViewTextBoxColumn495
        '
        Me.DataGridViewTextBoxColumn495.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn495.Name = "DataGridViewTextBoxColumn495"
        Me.DataGridViewTextBoxColumn495.Width = 50
        '
        'DataGridViewTextBoxColumn496
        '
        Me.DataGridViewTextBoxColumn496.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn496.Name = "DataGridViewTextBoxColumn496"
        Me.DataGridViewTextBoxColumn496.Width = 50
        '
        'DataGridViewTextBoxColumn497
        '
        Me.DataGridViewTextBoxColumn497.HeaderText = "Updated"
        Me.DataGridViewTextBoxColumn497.Name = "DataGridViewTextBoxColumn497"
        Me.DataGridViewTextBoxColumn497.Width = 50
        '
        'DataGridViewTextBoxColumn498
        '
        Me.DataGridViewTextBoxColumn498.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn498.Name = "DataGridViewTextBoxColumn498"
        '
        'DataGridViewCheckBoxColumn99
        '
        Me.DataGridViewCheckBoxColumn99.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn99.Name = "DataGridViewCheckBoxColumn99"
        Me.DataGridViewCheckBoxColumn99.Width = 50
        '
        'DataGridViewTextBoxColumn499
        '
        Me.DataGridViewTextBoxColumn499.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn499.Name = "DataGridViewTextBoxColumn499"
        '
        'DataGridViewTextBoxColumn500
        '
        Me.DataGridViewTextBoxColumn500.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn500.Name = "DataGridViewTextBoxColumn500"
        '
        'DataGridViewCheckBoxColumn100
        '
        Me.DataGridViewCheckBoxColumn100.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn100.Name = "DataGridViewCheckBoxColumn100"
        '
        'DataGridViewTextBoxColumn501
        '
        Me.DataGridViewTextBoxColumn501.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn501.Name = "DataGridViewTextBoxColumn501"
        Me.DataGridViewTextBoxColumn501.Width = 250
        '
        'DataGridViewTextBoxColumn502
        '
        Me.DataGridViewTextBoxColumn502.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn502.Name = "DataGridViewTextBoxColumn502"
        Me.DataGridViewTextBoxColumn502.Width = 150
        '
        'DataGridViewTextBoxColumn503
        '
        Me.DataGridViewTextBoxColumn503.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn503.Name = "DataGridViewTextBoxColumn503"
        Me.DataGridViewTextBoxColumn503.Width = 150
        '
        'DataGridViewTextBoxColumn504
        '
        Me.DataGridViewTextBoxColumn504.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn504.Name = "DataGridViewTextBoxColumn504"
        Me.DataGridViewTextBoxColumn504.Width = 50
        '
        'DataGridViewTextBoxColumn505
        '
        Me.DataGridViewTextBoxColumn505.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn505.Name = "DataGridViewTextBoxColumn505"
        Me.DataGridViewTextBoxColumn505.Width = 50
        '
        'DataGridViewTextBoxColumn506
        '
        Me.DataGridViewTextBoxColumn506.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn506.Name = "DataGridViewTextBoxColumn506"
        Me.DataGridViewTextBoxColumn506.Width = 50
        '
        'DataGridViewTextBoxColumn507
        '
        Me.DataGridViewTextBoxColumn507.HeaderText = "Updated"
        Me.DataGridViewTextBoxColumn507.Name = "DataGridViewTextBoxColumn507"
        Me.DataGridViewTextBoxColumn507.Width = 50
        '
        'DataGridViewTextBoxColumn508
        '
        Me.DataGridViewTextBoxColumn508.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn508.Name = "DataGridViewTextBoxColumn508"
        '
        'DataGridViewCheckBoxColumn101
        '
        Me.DataGridViewCheckBoxColumn101.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn101.Name = "DataGridViewCheckBoxColumn101"
        Me.DataGridViewCheckBoxColumn101.Width = 50
        '
        'DataGridViewTextBoxColumn509
        '
        Me.DataGridViewTextBoxColumn509.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn509.Name = "DataGridViewTextBoxColumn509"
        '
        'DataGridViewTextBoxColumn510
        '
        Me.DataGridViewTextBoxColumn510.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn510.Name = "DataGridViewTextBoxColumn510"
        '
        'DataGridViewCheckBoxColumn102
        '
        Me.DataGridViewCheckBoxColumn102.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn102.Name = "DataGridViewCheckBoxColumn102"
        '
        'DataGridViewTextBoxColumn511
        '
        Me.DataGridViewTextBoxColumn511.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn511.Name = "DataGridViewTextBoxColumn511"
        Me.DataGridViewTextBoxColumn511.Width = 250
        '
        'DataGridViewTextBoxColumn512
        '
        Me.DataGridViewTextBoxColumn512.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn512.Name = "DataGridViewTextBoxColumn512"
        Me.DataGridViewTextBoxColumn512.Width = 150
        '
        'DataGridViewTextBoxColumn513
        '
        Me.DataGridViewTextBoxColumn513.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn513.Name = "DataGridViewTextBoxColumn513"
        Me.DataGridViewTextBoxColumn513.Width = 150
        '
        'DataGridViewTextBoxColumn514
        '
        Me.DataGridViewTextBoxColumn514.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn514.Name = "DataGridViewTextBoxColumn514"
        Me.DataGridViewTextBoxColumn514.Width = 50
        '
        'DataGridViewTextBoxColumn515
        '
        Me.DataGridViewTextBoxColumn515.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn515.Name = "DataGridViewTextBoxColumn515"
        Me.DataGridViewTextBoxColumn515.Width = 50
        '
        'DataGridViewTextBoxColumn516
        '
        Me.DataGridViewTextBoxColumn516.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn516.Name = "DataGridViewTextBoxColumn516"
        Me.DataGridViewTextBoxColumn516.Width = 50
        '
        'DataGridViewTextBoxColumn517
        '
        Me.DataGridViewTextBoxColumn517.HeaderText = "Updated"
        Me.DataGridViewTextBoxColumn517.Name = "DataGridViewTextBoxColumn517"
        Me.DataGridViewTextBoxColumn517.Width = 50
        '
        'DataGridViewTextBoxColumn518
        '
        Me.DataGridViewTextBoxColumn518.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn518.Name = "DataGridViewTextBoxColumn518"
        '
        'DataGridViewCheckBoxColumn103
        '
        Me.DataGridViewCheckBoxColumn103.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn103.Name = "DataGridViewCheckBoxColumn103"
        Me.DataGridViewCheckBoxColumn103.Width = 50
        '
        'DataGridViewTextBoxColumn519
        '
        Me.DataGridViewTextBoxColumn519.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn519.Name = "DataGridViewTextBoxColumn519"
        '
        'DataGridViewTextBoxColumn520
        '
        Me.DataGridViewTextBoxColumn520.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn520.Name = "DataGridViewTextBoxColumn520"
        '
        'DataGridViewCheckBoxColumn104
        '
        Me.DataGridViewCheckBoxColumn104.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn104.Name = "DataGridViewCheckBoxColumn104"
        '
        'DataGridViewTextBoxColumn521
        '
        Me.DataGridViewTextBoxColumn521.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn521.Name = "DataGridViewTextBoxColumn521"
        Me.DataGridViewTextBoxColumn521.Width = 250
        '
        'DataGridViewTextBoxColumn522
        '
        Me.DataGridViewTextBoxColumn522.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn522.Name = "DataGridViewTextBoxColumn522"
        Me.DataGridViewTextBoxColumn522.Width = 150
        '
        'DataGridViewTextBoxColumn523
        '
        Me.DataGridViewTextBoxColumn523.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn523.Name = "DataGridViewTextBoxColumn523"
        Me.DataGridViewTextBoxColumn523.Width = 150
        '
        'DataGridViewTextBoxColumn524
        '
        Me.DataGridViewTextBoxColumn524.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn524.Name = "DataGridViewTextBoxColumn524"
        Me.DataGridViewTextBoxColumn524.Width = 50
        '
        'DataGridViewTextBoxColumn525
        '
        Me.DataGridViewTextBoxColumn525.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn525.Name = "DataGridViewTextBoxColumn525"
        Me.DataGridViewTextBoxColumn525.Width = 50
        '
        'DataGridViewTextBoxColumn526
        '
        Me.DataGridViewTextBoxColumn526.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn526.Name = "DataGridViewTextBoxColumn526"
        Me.DataGridViewTextBoxColumn526.Width = 50
        '
        'DataGridViewTextBoxColumn527
        '
        Me.DataGridViewTextBoxColumn527.HeaderText = "Updated"
        Me.DataGridViewTextBoxColumn527.Name = "DataGridViewTextBoxColumn527"
        Me.DataGridViewTextBoxColumn527.Width = 50
        '
        'DataGridViewTextBoxColumn528
        '
        Me.DataGridViewTextBoxColumn528.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn528.Name = "DataGridViewTextBoxColumn528"
        '
        'DataGridViewCheckBoxColumn105
        '
        Me.DataGridViewCheckBoxColumn105.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn105.Name = "DataGridViewCheckBoxColumn105"
        Me.DataGridViewCheckBoxColumn105.Width = 50
        '
        'DataGridViewTextBoxColumn529
        '
        Me.DataGridViewTextBoxColumn529.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn529.Name = "DataGridViewTextBoxColumn529"
        '
        'DataGridViewTextBoxColumn530
        '
        Me.DataGridViewTextBoxColumn530.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn530.Name = "DataGridViewTextBoxColumn530"
        '
        'DataGridViewCheckBoxColumn106
        '
        Me.DataGridViewCheckBoxColumn106.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn106.Name = "DataGridViewCheckBoxColumn106"
        '
        'DataGridViewTextBoxColumn531
        '
        Me.DataGridViewTextBoxColumn531.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn531.Name = "DataGridViewTextBoxColumn531"
        Me.DataGridViewTextBoxColumn531.Width = 250
        '
        'DataGridViewTextBoxColumn532
        '
        Me.DataGridViewTextBoxColumn532.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn532.Name = "DataGridViewTextBoxColumn532"
        Me.DataGridViewTextBoxColumn532.Width = 150
        '
        'DataGridViewTextBoxColumn533
        '
        Me.DataGridViewTextBoxColumn533.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn533.Name = "DataGridViewTextBoxColumn533"
        Me.DataGridViewTextBoxColumn533.Width = 150
        '
        'DataGridViewTextBoxColumn534
        '
        Me.DataGridViewTextBoxColumn534.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn534.Name = "DataGridViewTextBoxColumn534"
        Me.DataGridViewTextBoxColumn534.Width = 50
        '
        'DataGridViewTextBoxColumn535
        '
        Me.DataGridViewTextBoxColumn535.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn535.Name = "DataGridViewTextBoxColumn535"
        Me.DataGridViewTextBoxColumn535.Width = 50
        '
        'DataGridViewTextBoxColumn536
        '
        Me.DataGridViewTextBoxColumn536.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn536.Name = "DataGridViewTextBoxColumn536"
        Me.DataGridViewTextBoxColumn536.Width = 50
        '
        'DataGridViewTextBoxColumn537
        '
        Me.DataGridViewTextBoxColumn537.HeaderText = "Updated"
        Me.DataGridViewTextBoxColumn537.Name = "DataGridViewTextBoxColumn537"
        Me.DataGridViewTextBoxColumn537.Width = 50
        '
        'DataGridViewTextBoxColumn538
        '
        Me.DataGridViewTextBoxColumn538.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn538.Name = "DataGridViewTextBoxColumn538"
        '
        'DataGridViewCheckBoxColumn107
        '
        Me.DataGridViewCheckBoxColumn107.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn107.Name = "DataGridViewCheckBoxColumn107"
        Me.DataGridViewCheckBoxColumn107.Width = 50
        '
        'DataGridViewTextBoxColumn539
        '
        Me.DataGridViewTextBoxColumn539.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn539.Name = "DataGridViewTextBoxColumn539"
        '
        'DataGridViewTextBoxColumn540
        '
        Me.DataGridViewTextBoxColumn540.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn540.Name = "DataGridViewTextBoxColumn540"
        '
        'DataGridViewCheckBoxColumn108
        '
        Me.DataGridViewCheckBoxColumn108.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn108.Name = "DataGridViewCheckBoxColumn108"
        '
        'DataGridViewTextBoxColumn541
        '
        Me.DataGridViewTextBoxColumn541.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn541.Name = "DataGridViewTextBoxColumn541"
        Me.DataGridViewTextBoxColumn541.Width = 250
        '
        'DataGridViewTextBoxColumn542
        '
        Me.DataGridViewTextBoxColumn542.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn542.Name = "DataGridViewTextBoxColumn542"
        Me.DataGridViewTextBoxColumn542.Width = 150
        '
        'DataGridViewTextBoxColumn543
        '
        Me.DataGridViewTextBoxColumn543.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn543.Name = "DataGridViewTextBoxColumn543"
        Me.DataGridViewTextBoxColumn543.Width = 150
        '
        'DataGridViewTextBoxColumn544
        '
        Me.DataGridViewTextBoxColumn544.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn544.Name = "DataGridViewTextBoxColumn544"
        Me.DataGridViewTextBoxColumn544.Width = 50
        '
        'DataGridViewTextBoxColumn545
        '
        Me.DataGridViewTextBoxColumn545.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn545.Name = "DataGridViewTextBoxColumn545"
        Me.DataGridViewTextBoxColumn545.Width = 50
        '
        'DataGridViewTextBoxColumn546
        '
        Me.DataGridViewTextBoxColumn546.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn546.Name = "DataGridViewTextBoxColumn546"
        Me.DataGridViewTextBoxColumn546.Width = 50
        '
        'DataGridViewTextBoxColumn547
        '
        Me.DataGridViewTextBoxColumn547.HeaderText = "Updated"
        Me.DataGridViewTextBoxColumn547.Name = "DataGridViewTextBoxColumn547"
        Me.DataGridViewTextBoxColumn547.Width = 50
        '
        'DataGridViewTextBoxColumn548
        '
        Me.DataGridViewTextBoxColumn548.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn548.Name = "DataGridViewTextBoxColumn548"
        '
        'DataGridViewCheckBoxColumn109
        '
        Me.DataGridViewCheckBoxColumn109.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn109.Name = "DataGridViewCheckBoxColumn109"
        Me.DataGridViewCheckBoxColumn109.Width = 50
        '
        'DataGridViewTextBoxColumn549
        '
        Me.DataGridViewTextBoxColumn549.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn549.Name = "DataGridViewTextBoxColumn549"
        '
        'DataGridViewTextBoxColumn550
        '
        Me.DataGridViewTextBoxColumn550.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn550.Name = "DataGridViewTextBoxColumn550"
        '
        'DataGridViewCheckBoxColumn110
        '
        Me.DataGridViewCheckBoxColumn110.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn110.Name = "DataGridViewCheckBoxColumn110"
        '
        'DataGridViewTextBoxColumn551
        '
        Me.DataGridViewTextBoxColumn551.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn551.Name = "DataGridViewTextBoxColumn551"
        Me.DataGridViewTextBoxColumn551.Width = 250
        '
        'DataGridViewTextBoxColumn552
        '
        Me.DataGridViewTextBoxColumn552.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn552.Name = "DataGridViewTextBoxColumn552"
        Me.DataGridViewTextBoxColumn552.Width = 150
        '
        'DataGridViewTextBoxColumn553
        '
        Me.DataGridViewTextBoxColumn553.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn553.Name = "DataGridViewTextBoxColumn553"
        Me.DataGridViewTextBoxColumn553.Width = 150
        '
        'DataGridViewTextBoxColumn554
        '
        Me.DataGridViewTextBoxColumn554.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn554.Name = "DataGridViewTextBoxColumn554"
        Me.DataGridViewTextBoxColumn554.Width = 50
        '
        'DataGridViewTextBoxColumn555
        '
        Me.DataGridViewTextBoxColumn555.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn555.Name = "DataGridViewTextBoxColumn555"
        Me.DataGridViewTextBoxColumn555.Width = 50
        '
        'DataGridViewTextBoxColumn556
        '
        Me.DataGridViewTextBoxColumn556.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn556.Name = "DataGridViewTextBoxColumn556"
        Me.DataGridViewTextBoxColumn556.Width = 50
        '
        'DataGridViewTextBoxColumn557
        '
        Me.DataGridViewTextBoxColumn557.HeaderText = "Updated"
        Me.DataGridViewTextBoxColumn557.Name = "DataGridViewTextBoxColumn557"
        Me.DataGridViewTextBoxColumn557.Width = 50
        '
        'DataGridViewTextBoxColumn558
        '
        Me.DataGridViewTextBoxColumn558.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn558.Name = "DataGridViewTextBoxColumn558"
        '
        'DataGridViewCheckBoxColumn111
        '
        Me.DataGridViewCheckBoxColumn111.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn111.Name = "DataGridViewCheckBoxColumn111"
        Me.DataGridViewCheckBoxColumn111.Width = 50
        '
        'DataGridViewTextBoxColumn559
        '
        Me.DataGridViewTextBoxColumn559.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn559.Name = "DataGridViewTextBoxColumn559"
        '
        'DataGridViewTextBoxColumn560
        '
        Me.DataGridViewTextBoxColumn560.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn560.Name = "DataGridViewTextBoxColumn560"
        '
        'DataGridViewCheckBoxColumn112
        '
        Me.DataGridViewCheckBoxColumn112.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn112.Name = "DataGridViewCheckBoxColumn112"
        '
        'DataGridViewTextBoxColumn561
        '
        Me.DataGridViewTextBoxColumn561.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn561.Name = "DataGridViewTextBoxColumn561"
        Me.DataGridViewTextBoxColumn561.Width = 250
        '
        'DataGridViewTextBoxColumn562
        '
        Me.DataGridViewTextBoxColumn562.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn562.Name = "DataGridViewTextBoxColumn562"
        Me.DataGridViewTextBoxColumn562.Width = 150
        '
        'DataGridViewTextBoxColumn563
        '
        Me.DataGridViewTextBoxColumn563.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn563.Name = "DataGridViewTextBoxColumn563"
        Me.DataGridViewTextBoxColumn563.Width = 150
        '
        'DataGridViewTextBoxColumn564
        '
        Me.DataGridViewTextBoxColumn564.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn564.Name = "DataGridViewTextBoxColumn564"
        Me.DataGridViewTextBoxColumn564.Width = 50
        '
        'DataGridViewTextBoxColumn565
        '
        Me.DataGridViewTextBoxColumn565.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn565.Name = "DataGridViewTextBoxColumn565"
        Me.DataGridViewTextBoxColumn565.Width = 50
        '
        'DataGridViewTextBoxColumn566
        '
        Me.DataGridViewTextBoxColumn566.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn566.Name = "DataGridViewTextBoxColumn566"
        Me.DataGridViewTextBoxColumn566.Width = 50
        '
        'DataGridViewTextBoxColumn567
        '
        Me.DataGridViewTextBoxColumn567.HeaderText = "Updated"
        Me.DataGridViewTextBoxColumn567.Name = "DataGridViewTextBoxColumn567"
        Me.DataGridViewTextBoxColumn567.Width = 50
        '
        'DataGridViewTextBoxColumn568
        '
        Me.DataGridViewTextBoxColumn568.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn568.Name = "DataGridViewTextBoxColumn568"
        '
        'DataGridViewCheckBoxColumn113
        '
        Me.DataGridViewCheckBoxColumn113.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn113.Name = "DataGridViewCheckBoxColumn113"
        Me.DataGridViewCheckBoxColumn113.Width = 50
        '
        'DataGridViewTextBoxColumn449
        '
        Me.DataGridViewTextBoxColumn449.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn449.Name = "DataGridViewTextBoxColumn449"
        '
        'DataGridViewTextBoxColumn450
        '
        Me.DataGridViewTextBoxColumn450.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn450.Name = "DataGridViewTextBoxColumn450"
        '
        'DataGridViewCheckBoxColumn90
        '
        Me.DataGridViewCheckBoxColumn90.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn90.Name = "DataGridViewCheckBoxColumn90"
        '
        'DataGridViewTextBoxColumn451
        '
        Me.DataGridViewTextBoxColumn451.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn451.Name = "DataGridViewTextBoxColumn451"
        Me.DataGridViewTextBoxColumn451.Width = 250
        '
        'DataGridViewTextBoxColumn452
        '
        Me.DataGridViewTextBoxColumn452.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn452.Name = "DataGridViewTextBoxColumn452"
        Me.DataGridViewTextBoxColumn452.Width = 150
        '
        'DataGridViewTextBoxColumn453
        '
        Me.DataGridViewTextBoxColumn453.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn453.Name = "DataGridViewTextBoxColumn453"
        Me.DataGridViewTextBoxColumn453.Width = 150
        '
        'DataGridViewTextBoxColumn454
        '
        Me.DataGridViewTextBoxColumn454.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn454.Name = "DataGridViewTextBoxColumn454"
        Me.DataGridViewTextBoxColumn454.Width = 50
        '
        'DataGridViewTextBoxColumn455
        '
        Me.DataGridViewTextBoxColumn455.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn455.Name = "DataGridViewTextBoxColumn455"
        Me.DataGridViewTextBoxColumn455.Width = 50
        '
        'DataGridViewTextBoxColumn456
        '
        Me.DataGridViewTextBoxColumn456.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn456.Name = "DataGridViewTextBoxColumn456"
        Me.DataGridViewTextBoxColumn456.Width = 50
        '
        'DataGridViewTextBoxColumn457
        '
        Me.DataGridViewTextBoxColumn457.HeaderText = "Updated"
        Me.DataGridViewTextBoxColumn457.Name = "DataGridViewTextBoxColumn457"
        Me.DataGridViewTextBoxColumn457.Width = 50
        '
        'DataGridViewTextBoxColumn458
        '
        Me.DataGridViewTextBoxColumn458.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn458.Name = "DataGridViewTextBoxColumn458"
        '
        'DataGridViewCheckBoxColumn91
        '
        Me.DataGridViewCheckBoxColumn91.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn91.Name = "DataGridViewCheckBoxColumn91"
        Me.DataGridViewCheckBoxColumn91.Width = 50
        '
        'DataGridViewTextBoxColumn460
        '
        Me.DataGridViewTextBoxColumn460.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn460.Name = "DataGridViewTextBoxColumn460"
        '
        'DataGridViewTextBoxColumn461
        '
        Me.DataGridViewTextBoxColumn461.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn461.Name = "DataGridViewTextBoxColumn461"
        '
        'DataGridViewCheckBoxColumn92
        '
        Me.DataGridViewCheckBoxColumn92.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn92.Name = "DataGridViewCheckBoxColumn92"
        '
        'DataGridViewTextBoxColumn462
        '
        Me.DataGridViewTextBoxColumn462.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn462.Name = "DataGridViewTextBoxColumn462"
        Me.DataGridViewTextBoxColumn462.Width = 250
        '
        'DataGridViewTextBoxColumn463
        '
        Me.DataGridViewTextBoxColumn463.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn463.Name = "DataGridViewTextBoxColumn463"
        Me.DataGridViewTextBoxColumn463.Width = 150
        '
        'DataGridViewTextBoxColumn464
        '
        Me.DataGridViewTextBoxColumn464.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn464.Name = "DataGridViewTextBoxColumn464"
        Me.DataGridViewTextBoxColumn464.Width = 150
        '
        'DataGridViewTextBoxColumn465
        '
        Me.DataGridViewTextBoxColumn465.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn465.Name = "DataGridViewTextBoxColumn465"
        Me.DataGridViewTextBoxColumn465.Width = 50
        '
        'DataGridViewTextBoxColumn466
        '
        Me.DataGridViewTextBoxColumn466.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn466.Name = "DataGridViewTextBoxColumn466"
        Me.DataGridViewTextBoxColumn466.Width = 50
        '
        'DataGridViewTextBoxColumn467
        '
        Me.DataGridViewTextBoxColumn467.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn467.Name = "DataGridViewTextBoxColumn467"
        Me.DataGridViewTextBoxColumn467.Width = 50
        '
        'DataGridViewTextBoxColumn468
        '
        Me.DataGridViewTextBoxColumn468.HeaderText = "Updated"
        Me.DataGridViewTextBoxColumn468.Name = "DataGridViewTextBoxColumn468"
        Me.DataGridViewTextBoxColumn468.Width = 50
        '
        'DataGridViewTextBoxColumn469
        '
        Me.DataGridViewTextBoxColumn469.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn469.Name = "DataGridViewTextBoxColumn469"
        '
        'DataGridViewCheckBoxColumn93
        '
        Me.DataGridViewCheckBoxColumn93.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn93.Name = "DataGridViewCheckBoxColumn93"
        Me.DataGridViewCheckBoxColumn93.Width = 50
        '
        'DataGridViewTextBoxColumn569
        '
        Me.DataGridViewTextBoxColumn569.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn569.Name = "DataGridViewTextBoxColumn569"
        '
        'DataGridViewTextBoxColumn570
        '
        Me.DataGridViewTextBoxColumn570.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn570.Name = "DataGridViewTextBoxColumn570"
        '
        'DataGridViewCheckBoxColumn114
        '
        Me.DataGridViewCheckBoxColumn114.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn114.Name = "DataGridViewCheckBoxColumn114"
        '
        'DataGridViewTextBoxColumn571
        '
        Me.DataGridViewTextBoxColumn571.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn571.Name = "DataGridViewTextBoxColumn571"
        Me.DataGridViewTextBoxColumn571.Width = 250
        '
        'DataGridViewTextBoxColumn572
        '
        Me.DataGridViewTextBoxColumn572.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn572.Name = "DataGridViewTextBoxColumn572"
        Me.DataGridViewTextBoxColumn572.Width = 150
        '
        'DataGridViewTextBoxColumn573
        '
        Me.DataGridViewTextBoxColumn573.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn573.Name = "DataGridViewTextBoxColumn573"
        Me.DataGridViewTextBoxColumn573.Width = 150
        '
        'DataGridViewTextBoxColumn574
        '
        Me.DataGridViewTextBoxColumn574.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn574.Name = "DataGridViewTextBoxColumn574"
        Me.DataGridViewTextBoxColumn574.Width = 50
        '
        'DataGridViewTextBoxColumn575
        '
        Me.DataGridViewTextBoxColumn575.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn575.Name = "DataGridViewTextBoxColumn575"
        Me.DataGridViewTextBoxColumn575.Width = 50
        '
        'DataGridViewTextBoxColumn576
        '
        Me.DataGridViewTextBoxColumn576.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn576.Name = "DataGridViewTextBoxColumn576"
        Me.DataGridViewTextBoxColumn576.Width = 50
        '
        'DataGridViewTextBoxColumn577
        '
        Me.DataGridViewTextBoxColumn577.HeaderText = "Updated"
        Me.DataGridViewTextBoxColumn577.Name = "DataGridViewTextBoxColumn577"
        Me.DataGridViewTextBoxColumn577.Width = 50
        '
        'DataGridViewTextBoxColumn578
        '
        Me.DataGridViewTextBoxColumn578.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn578.Name = "DataGridViewTextBoxColumn578"
        '
        'DataGridViewCheckBoxColumn115
        '
        Me.DataGridViewCheckBoxColumn115.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn115.Name = "DataGridViewCheckBoxColumn115"
        Me.DataGridViewCheckBoxColumn115.Width = 50
        '
        'DataGridViewTextBoxColumn583
        '
        Me.DataGridViewTextBoxColumn583.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn583.Name = "DataGridViewTextBoxColumn583"
        Me.DataGridViewTextBoxColumn583.Width = 150
        '
        'DataGridViewTextBoxColumn584
        '
        Me.DataGridViewTextBoxColumn584.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn584.Name = "DataGridViewTextBoxColumn584"
        Me.DataGridViewTextBoxColumn584.Width = 50
        '
        'DataGridViewTextBoxColumn585
        '
        Me.DataGridViewTextBoxColumn585.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn585.Name = "DataGridViewTextBoxColumn585"
        Me.DataGridViewTextBoxColumn585.Width = 50
        '
        'DataGridViewTextBoxColumn586
        '
        Me.DataGridViewTextBoxColumn586.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn586.Name = "DataGridViewTextBoxColumn586"
        Me.DataGridViewTextBoxColumn586.Width = 50
        '
        'DataGridViewTextBoxColumn587
        '
        Me.DataGridViewTextBoxColumn587.HeaderText = "Updated"
        Me.DataGridViewTextBoxColumn587.Name = "DataGridViewTextBoxColumn587"
        Me.DataGridViewTextBoxColumn587.Width = 50
        '
        'DataGridViewTextBoxColumn588
        '
        Me.DataGridViewTextBoxColumn588.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn588.Name = "DataGridViewTextBoxColumn588"
        '
        'DataGridViewCheckBoxColumn117
        '
        Me.DataGridViewCheckBoxColumn117.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn117.Name = "DataGridViewCheckBoxColumn117"
        Me.DataGridViewCheckBoxColumn117.Width = 50
        '
        'DataGridViewTextBoxColumn589
        '
        Me.DataGridViewTextBoxColumn589.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn589.Name = "DataGridViewTextBoxColumn589"
        '
        'DataGridViewTextBoxColumn590
        '
        Me.DataGridViewTextBoxColumn590.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn590.Name = "DataGridViewTextBoxColumn590"
        '
        'DataGridViewTextBoxColumn591
        '
        Me.DataGridViewTextBoxColumn591.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn591.Name = "DataGridViewTextBoxColumn591"
        '
        'DataGridViewTextBoxColumn592
        '
        Me.DataGridViewTextBoxColumn592.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn592.Name = "DataGridViewTextBoxColumn592"
        '
        'DataGridViewCheckBoxColumn118
        '
        Me.DataGridViewCheckBoxColumn118.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn118.Name = "DataGridViewCheckBoxColumn118"
        '
        'DataGridViewTextBoxColumn593
        '
        Me.DataGridViewTextBoxColumn593.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn593.Name = "DataGridViewTextBoxColumn593"
        Me.DataGridViewTextBoxColumn593.Width = 150
        '
        'DataGridViewTextBoxColumn594
        '
        Me.DataGridViewTextBoxColumn594.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn594.Name = "DataGridViewTextBoxColumn594"
        Me.DataGridViewTextBoxColumn594.Width = 50
        '
        'DataGridViewTextBoxColumn595
        '
        Me.DataGridViewTextBoxColumn595.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn595.Name = "DataGridViewTextBoxColumn595"
        Me.DataGridViewTextBoxColumn595.Width = 50
        '
        'DataGridViewTextBoxColumn596
        '
        Me.DataGridViewTextBoxColumn596.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn596.Name = "DataGridViewTextBoxColumn596"
        Me.DataGridViewTextBoxColumn596.Width = 50
        '
        'DataGridViewTextBoxColumn597
        '
        Me.DataGridViewTextBoxColumn597.HeaderText = "Updated"
        Me.DataGridViewTextBoxColumn597.Name = "DataGridViewTextBoxColumn597"
        Me.DataGridViewTextBoxColumn597.Width = 50
        '
        'DataGridViewTextBoxColumn598
        '
        Me.DataGridViewTextBoxColumn598.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn598.Name = "DataGridViewTextBoxColumn598"
        '
        'DataGridViewCheckBoxColumn119
        '
        Me.DataGridViewCheckBoxColumn119.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn119.Name = "DataGridViewCheckBoxColumn119"
        Me.DataGridViewCheckBoxColumn119.Width = 50
        '
        'DataGridViewTextBoxColumn599
        '
        Me.DataGridViewTextBoxColumn599.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn599.Name = "DataGridViewTextBoxColumn599"
        '
        'DataGridViewTextBoxColumn600
        '
        Me.DataGridViewTextBoxColumn600.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn600.Name = "DataGridViewTextBoxColumn600"
        '
        'DataGridViewTextBoxColumn601
        '
        Me.DataGridViewTextBoxColumn601.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn601.Name = "DataGridViewTextBoxColumn601"
        '
        'DataGridViewTextBoxColumn602
        '
        Me.DataGridViewTextBoxColumn602.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn602.Name = "DataGridViewTextBoxColumn602"
        '
        'DataGridViewCheckBoxColumn120
        '
        Me.DataGridViewCheckBoxColumn120.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn120.Name = "DataGridViewCheckBoxColumn120"
        '
        'DataGridViewTextBoxColumn603
        '
        Me.DataGridViewTextBoxColumn603.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn603.Name = "DataGridViewTextBoxColumn603"
        Me.DataGridViewTextBoxColumn603.Width = 150
        '
        'DataGridViewTextBoxColumn604
        '
        Me.DataGridViewTextBoxColumn604.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn604.Name = "DataGridViewTextBoxColumn604"
        Me.DataGridViewTextBoxColumn604.Width = 50
        '
        'DataGridViewTextBoxColumn605
        '
        Me.DataGridViewTextBoxColumn605.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn605.Name = "DataGridViewTextBoxColumn605"
        Me.DataGridViewTextBoxColumn605.Width = 50
        '
        'DataGridViewTextBoxColumn606
        '
        Me.DataGridViewTextBoxColumn606.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn606.Name = "DataGridViewTextBoxColumn606"
        Me.DataGridViewTextBoxColumn606.Width = 50
        '
        'DataGridViewTextBoxColumn607
        '
        Me.DataGridViewTextBoxColumn607.HeaderText = "Updated"
        Me.DataGridViewTextBoxColumn607.Name = "DataGridViewTextBoxColumn607"
        Me.DataGridViewTextBoxColumn607.Width = 50
        '
        'DataGridViewTextBoxColumn608
        '
        Me.DataGridViewTextBoxColumn608.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn608.Name = "DataGridViewTextBoxColumn608"
        '
        'DataGridViewCheckBoxColumn121
        '
        Me.DataGridViewCheckBoxColumn121.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn121.Name = "DataGridViewCheckBoxColumn121"
        Me.DataGridViewCheckBoxColumn121.Width = 50
        '
        'DataGridViewTextBoxColumn609
        '
        Me.DataGridViewTextBoxColumn609.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn609.Name = "DataGridViewTextBoxColumn609"
        '
        'DataGridViewTextBoxColumn610
        '
        Me.DataGridViewTextBoxColumn610.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn610.Name = "DataGridViewTextBoxColumn610"
        '
        'DataGridViewTextBoxColumn611
        '
        Me.DataGridViewTextBoxColumn611.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn611.Name = "DataGridViewTextBoxColumn611"
        '
        'DataGridViewTextBoxColumn612
        '
        Me.DataGridViewTextBoxColumn612.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn612.Name = "DataGridViewTextBoxColumn612"
        '
        'DataGridViewCheckBoxColumn122
        '
        Me.DataGridViewCheckBoxColumn122.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn122.Name = "DataGridViewCheckBoxColumn122"
        '
        'DataGridViewTextBoxColumn613
        '
        Me.DataGridViewTextBoxColumn613.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn613.Name = "DataGridViewTextBoxColumn613"
        Me.DataGridViewTextBoxColumn613.Width = 150
        '
        'DataGridViewTextBoxColumn614
        '
        Me.DataGridViewTextBoxColumn614.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn614.Name = "DataGridViewTextBoxColumn614"
        Me.DataGridViewTextBoxColumn614.Width = 50
        '
        'DataGridViewTextBoxColumn615
        '
        Me.DataGridViewTextBoxColumn615.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn615.Name = "DataGridViewTextBoxColumn615"
        Me.DataGridViewTextBoxColumn615.Width = 50
        '
        'DataGridViewTextBoxColumn616
        '
        Me.DataGridViewTextBoxColumn616.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn616.Name = "DataGridViewTextBoxColumn616"
        Me.DataGridViewTextBoxColumn616.Width = 50
        '
        'DataGridViewTextBoxColumn617
        '
        Me.DataGridViewTextBoxColumn617.HeaderText = "Updated"
        Me.DataGridViewTextBoxColumn617.Name = "DataGridViewTextBoxColumn617"
        Me.DataGridViewTextBoxColumn617.Width = 50
        '
        'DataGridViewTextBoxColumn618
        '
        Me.DataGridViewTextBoxColumn618.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn618.Name = "DataGridViewTextBoxColumn618"
        '
        'DataGridViewCheckBoxColumn123
        '
        Me.DataGridViewCheckBoxColumn123.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn123.Name = "DataGridViewCheckBoxColumn123"
        Me.DataGridViewCheckBoxColumn123.Width = 50
        '
        'DataGridViewTextBoxColumn619
        '
        Me.DataGridViewTextBoxColumn619.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn619.Name = "DataGridViewTextBoxColumn619"
        '
        'DataGridViewTextBoxColumn620
        '
        Me.DataGridViewTextBoxColumn620.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn620.Name = "DataGridViewTextBoxColumn620"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.HeaderText = "MassiveApprovedSoftware"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 250
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 150
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 150
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Width = 50
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Width = 50
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Width = 50
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.HeaderText = "Updated"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Width = 50
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        Me.DataGridViewCheckBoxColumn5.Width = 50
        '
        'DataGridViewTextBoxColumn579
        '
        Me.DataGridViewTextBoxColumn579.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn579.Name = "DataGridViewTextBoxColumn579"
        '
        'DataGridViewTextBoxColumn580
        '
        Me.DataGridViewTextBoxColumn580.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn580.Name = "DataGridViewTextBoxColumn580"
        '
        'DataGridViewTextBoxColumn581
        '
        Me.DataGridViewTextBoxColumn581.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn581.Name = "DataGridViewTextBoxColumn581"
        '
        'DataGridViewTextBoxColumn582
        '
        Me.DataGridViewTextBoxColumn582.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn582.Name = "DataGridViewTextBoxColumn582"
        '
        'DataGridViewCheckBoxColumn116
        '
        Me.DataGridViewCheckBoxColumn116.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn116.Name = "DataGridViewCheckBoxColumn116"
        '
        'DataGridViewTextBoxColumn621
        '
        Me.DataGridViewTextBoxColumn621.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn621.Name = "DataGridViewTextBoxColumn621"
        '
        'DataGridViewTextBoxColumn622
        '
        Me.DataGridViewTextBoxColumn622.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn622.Name = "DataGridViewTextBoxColumn622"
        '
        'DataGridViewCheckBoxColumn124
        '
        Me.DataGridViewCheckBoxColumn124.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn124.Name = "DataGridViewCheckBoxColumn124"
        '
        'DataGridViewTextBoxColumn623
        '
        Me.DataGridViewTextBoxColumn623.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn623.Name = "DataGridViewTextBoxColumn623"
        '
        'DataGridViewTextBoxColumn632
        '
        Me.DataGridViewTextBoxColumn632.HeaderText = "Updated"
        Me.DataGridViewTextBoxColumn632.Name = "DataGridViewTextBoxColumn632"
        Me.DataGridViewTextBoxColumn632.Width = 50
        '
        'DataGridViewTextBoxColumn633
        '
        Me.DataGridViewTextBoxColumn633.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn633.Name = "DataGridViewTextBoxColumn633"
        '
        'DataGridViewCheckBoxColumn126
        '
        Me.DataGridViewCheckBoxColumn126.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn126.Name = "DataGridViewCheckBoxColumn126"
        Me.DataGridViewCheckBoxColumn126.Width = 50
        '
        'DataGridViewTextBoxColumn634
        '
        Me.DataGridViewTextBoxColumn634.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn634.Name = "DataGridViewTextBoxColumn634"
        '
        'DataGridViewTextBoxColumn635
        '
        Me.DataGridViewTextBoxColumn635.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn635.Name = "DataGridViewTextBoxColumn635"
        '
        'DataGridViewTextBoxColumn636
        '
        Me.DataGridViewTextBoxColumn636.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn636.Name = "DataGridViewTextBoxColumn636"
        '
        'DataGridViewTextBoxColumn637
        '
        Me.DataGridViewTextBoxColumn637.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn637.Name = "DataGridViewTextBoxColumn637"
        '
        'DataGridViewCheckBoxColumn127
        '
        Me.DataGridViewCheckBoxColumn127.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn127.Name = "DataGridViewCheckBoxColumn127"
        '
        'DataGridViewCheckBoxColumn128
        '
        Me.DataGridViewCheckBoxColumn128.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn128.Name = "DataGridViewCheckBoxColumn128"
        '
        'DataGridViewTextBoxColumn638
        '
        Me.DataGridViewTextBoxColumn638.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn638.Name = "DataGridViewTextBoxColumn638"
        Me.DataGridViewTextBoxColumn638.Width = 50
        '
        'DataGridViewTextBoxColumn639
        '
        Me.DataGridViewTextBoxColumn639.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn639.Name = "DataGridViewTextBoxColumn639"
        Me.DataGridViewTextBoxColumn639.Width = 50
        '
        'DataGridViewTextBoxColumn640
        '
        Me.DataGridViewTextBoxColumn640.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn640.Name = "DataGridViewTextBoxColumn640"
        Me.DataGridViewTextBoxColumn640.Width = 50
        '
        'DataGridViewTextBoxColumn641
        '
        Me.DataGridViewTextBoxColumn641.HeaderText = "Updated"
        Me.DataGridViewTextBoxColumn641.Name = "DataGridViewTextBoxColumn641"
        Me.DataGridViewTextBoxColumn641.Width = 50
        '
        'DataGridViewTextBoxColumn642
        '
        Me.DataGridViewTextBoxColumn642.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn642.Name = "DataGridViewTextBoxColumn642"
        '
        'DataGridViewCheckBoxColumn129
        '
        Me.DataGridViewCheckBoxColumn129.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn129.Name = "DataGridViewCheckBoxColumn129"
        Me.DataGridViewCheckBoxColumn129.Width = 50
        '
        'DataGridViewTextBoxColumn643
        '
        Me.DataGridViewTextBoxColumn643.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn643.Name = "DataGridViewTextBoxColumn643"
        '
        'DataGridViewTextBoxColumn644
        '
        Me.DataGridViewTextBoxColumn644.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn644.Name = "DataGridViewTextBoxColumn644"
        '
        'DataGridViewTextBoxColumn645
        '
        Me.DataGridViewTextBoxColumn645.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn645.Name = "DataGridViewTextBoxColumn645"
        '
        'DataGridViewTextBoxColumn646
        '
        Me.DataGridViewTextBoxColumn646.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn646.Name = "DataGridViewTextBoxColumn646"
        '
        'DataGridViewCheckBoxColumn131
        '
        Me.DataGridViewCheckBoxColumn131.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn131.Name = "DataGridViewCheckBoxColumn131"
        '
        'ProggressBar
        '
        Me.ProggressBar.Enabled = True
        Me.ProggressBar.Interval = 1000
        '
        'DataGridViewTextBoxColumn656
        '
        Me.DataGridViewTextBoxColumn656.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn656.Name = "DataGridViewTextBoxColumn656"
        Me.DataGridViewTextBoxColumn656.Width = 150
        '
        'DataGridViewTextBoxColumn657
        '
        Me.DataGridViewTextBoxColumn657.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn657.Name = "DataGridViewTextBoxColumn657"
        Me.DataGridViewTextBoxColumn657.Width = 50
        '
        'DataGridViewTextBoxColumn658
        '
        Me.DataGridViewTextBoxColumn658.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn658.Name = "DataGridViewTextBoxColumn658"
        Me.DataGridViewTextBoxColumn658.Width = 50
        '
        'DataGridViewTextBoxColumn659
        '
        Me.DataGridViewTextBoxColumn659.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn659.Name = "DataGridViewTextBoxColumn659"
        Me.DataGridViewTextBoxColumn659.Width = 50
        '
        'DataGridViewTextBoxColumn660
        '
        Me.DataGridViewTextBoxColumn660.HeaderText = "Updated"
        Me.DataGridViewTextBoxColumn660.Name = "DataGridViewTextBoxColumn660"
        Me.DataGridViewTextBoxColumn660.Width = 50
        '
        'DataGridViewTextBoxColumn661
        '
        Me.DataGridViewTextBoxColumn661.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn661.Name = "DataGridViewTextBoxColumn661"
        '
        'DataGridViewCheckBoxColumn134
        '
        Me.DataGridViewCheckBoxColumn134.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn134.Name = "DataGridViewCheckBoxColumn134"
        Me.DataGridViewCheckBoxColumn134.Width = 50
        '
        'DataGridViewTextBoxColumn662
        '
        Me.DataGridViewTextBoxColumn662.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn662.Name = "DataGridViewTextBoxColumn662"
        '
        'DataGridViewTextBoxColumn663
        '
        Me.DataGridViewTextBoxColumn663.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn663.Name = "DataGridViewTextBoxColumn663"
        '
        'DataGridViewTextBoxColumn664
        '
        Me.DataGridViewTextBoxColumn664.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn664.Name = "DataGridViewTextBoxColumn664"
        '
        'DataGridViewTextBoxColumn665
        '
        Me.DataGridViewTextBoxColumn665.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn665.Name = "DataGridViewTextBoxColumn665"
        '
        'DataGridViewCheckBoxColumn135
        '
        Me.DataGridViewCheckBoxColumn135.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn135.Name = "DataGridViewCheckBoxColumn135"
        '
        'DataGridViewTextBoxColumn666
        '
        Me.DataGridViewTextBoxColumn666.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn666.Name = "DataGridViewTextBoxColumn666"
        Me.DataGridViewTextBoxColumn666.Width = 150
        '
        'DataGridViewTextBoxColumn667
        '
        Me.DataGridViewTextBoxColumn667.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn667.Name = "DataGridViewTextBoxColumn667"
        Me.DataGridViewTextBoxColumn667.Width = 50
        '
        'DataGridViewTextBoxColumn668
        '
        Me.DataGridViewTextBoxColumn668.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn668.Name = "DataGridViewTextBoxColumn668"
        Me.DataGridViewTextBoxColumn668.Width = 50
        '
        'DataGridViewTextBoxColumn669
        '
        Me.DataGridViewTextBoxColumn669.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn669.Name = "DataGridViewTextBoxColumn669"
        Me.DataGridViewTextBoxColumn669.Width = 50
        '
        'DataGridViewTextBoxColumn670
        '
        Me.DataGridViewTextBoxColumn670.HeaderText = "Updated"
        Me.DataGridViewTextBoxColumn670.Name = "DataGridViewTextBoxColumn670"
        Me.DataGridViewTextBoxColumn670.Width = 50
        '
        'DataGridViewTextBoxColumn671
        '
        Me.DataGridViewTextBoxColumn671.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn671.Name = "DataGridViewTextBoxColumn671"
        '
        'DataGridViewCheckBoxColumn136
        '
        Me.DataGridViewCheckBoxColumn136.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn136.Name = "DataGridViewCheckBoxColumn136"
        Me.DataGridViewCheckBoxColumn136.Width = 50
        '
        'DataGridViewTextBoxColumn672
        '
        Me.DataGridViewTextBoxColumn672.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn672.Name = "DataGridViewTextBoxColumn672"
        '
        'DataGridViewTextBoxColumn673
        '
        Me.DataGridViewTextBoxColumn673.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn673.Name = "DataGridViewTextBoxColumn673"
        '
        'DataGridViewTextBoxColumn674
        '
        Me.DataGridViewTextBoxColumn674.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn674.Name = "DataGridViewTextBoxColumn674"
        '
        'DataGridViewTextBoxColumn675
        '
        Me.DataGridViewTextBoxColumn675.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn675.Name = "DataGridViewTextBoxColumn675"
        '
        'DataGridViewCheckBoxColumn137
        '
        Me.DataGridViewCheckBoxColumn137.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn137.Name = "DataGridViewCheckBoxColumn137"
        '
        'DataGridViewTextBoxColumn676
        '
        Me.DataGridViewTextBoxColumn676.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn676.Name = "DataGridViewTextBoxColumn676"
        Me.DataGridViewTextBoxColumn676.Width = 150
        '
        'DataGridViewTextBoxColumn677
        '
        Me.DataGridViewTextBoxColumn677.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn677.Name = "DataGridViewTextBoxColumn677"
        Me.DataGridViewTextBoxColumn677.Width = 50
        '
        'DataGridViewTextBoxColumn678
        '
        Me.DataGridViewTextBoxColumn678.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn678.Name = "DataGridViewTextBoxColumn678"
        Me.DataGridViewTextBoxColumn678.Width = 50
        '
        'DataGridViewTextBoxColumn679
        '
        Me.DataGridViewTextBoxColumn679.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn679.Name = "DataGridViewTextBoxColumn679"
        Me.DataGridViewTextBoxColumn679.Width = 50
        '
        'DataGridViewTextBoxColumn680
        '
        Me.DataGridViewTextBoxColumn680.HeaderText = "Updated"
        Me.DataGridViewTextBoxColumn680.Name = "DataGridViewTextBoxColumn680"
        Me.DataGridViewTextBoxColumn680.Width = 50
        '
        'DataGridViewTextBoxColumn681
        '
        Me.DataGridViewTextBoxColumn681.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn681.Name = "DataGridViewTextBoxColumn681"
        '
        'DataGridViewCheckBoxColumn138
        '
        Me.DataGridViewCheckBoxColumn138.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn138.Name = "DataGridViewCheckBoxColumn138"
        Me.DataGridViewCheckBoxColumn138.Width = 50
        '
        'DataGridViewTextBoxColumn682
        '
        Me.DataGridViewTextBoxColumn682.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn682.Name = "DataGridViewTextBoxColumn682"
        '
        'DataGridViewTextBoxColumn683
        '
        Me.DataGridViewTextBoxColumn683.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn683.Name = "DataGridViewTextBoxColumn683"
        '
        'DataGridViewTextBoxColumn684
        '
        Me.DataGridViewTextBoxColumn684.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn684.Name = "DataGridViewTextBoxColumn684"
        '
        'DataGridViewTextBoxColumn685
        '
        Me.DataGridViewTextBoxColumn685.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn685.Name = "DataGridViewTextBoxColumn685"
        '
        'DataGridViewCheckBoxColumn139
        '
        Me.DataGridViewCheckBoxColumn139.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn139.Name = "DataGridViewCheckBoxColumn139"
        '
        'DataGridViewTextBoxColumn686
        '
        Me.DataGridViewTextBoxColumn686.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn686.Name = "DataGridViewTextBoxColumn686"
        Me.DataGridViewTextBoxColumn686.Width = 150
        '
        'DataGridViewTextBoxColumn687
        '
        Me.DataGridViewTextBoxColumn687.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn687.Name = "DataGridViewTextBoxColumn687"
        Me.DataGridViewTextBoxColumn687.Width = 50
        '
        'DataGridViewTextBoxColumn688
        '
        Me.DataGridViewTextBoxColumn688.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn688.Name = "DataGridViewTextBoxColumn688"
        Me.DataGridViewTextBoxColumn688.Width = 50
        '
        'DataGridViewTextBoxColumn689
        '
        Me.DataGridViewTextBoxColumn689.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn689.Name = "DataGridViewTextBoxColumn689"
        Me.DataGridViewTextBoxColumn689.Width = 50
        '
        'DataGridViewTextBoxColumn690
        '
        Me.DataGridViewTextBoxColumn690.HeaderText = "Updated"
        Me.DataGridViewTextBoxColumn690.Name = "DataGridViewTextBoxColumn690"
        Me.DataGridViewTextBoxColumn690.Width = 50
        '
        'DataGridViewTextBoxColumn691
        '
        Me.DataGridViewTextBoxColumn691.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn691.Name = "DataGridViewTextBoxColumn691"
        '
        'DataGridViewCheckBoxColumn140
        '
        Me.DataGridViewCheckBoxColumn140.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn140.Name = "DataGridViewCheckBoxColumn140"
        Me.DataGridViewCheckBoxColumn140.Width = 50
        '
        'DataGridViewTextBoxColumn692
        '
        Me.DataGridViewTextBoxColumn692.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn692.Name = "DataGridViewTextBoxColumn692"
        '
        'DataGridViewTextBoxColumn693
        '
        Me.DataGridViewTextBoxColumn693.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn693.Name = "DataGridViewTextBoxColumn693"
        '
        'DataGridViewTextBoxColumn694
        '
        Me.DataGridViewTextBoxColumn694.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn694.Name = "DataGridViewTextBoxColumn694"
        '
        'DataGridViewTextBoxColumn695
        '
        Me.DataGridViewTextBoxColumn695.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn695.Name = "DataGridViewTextBoxColumn695"
        '
        'DataGridViewCheckBoxColumn141
        '
        Me.DataGridViewCheckBoxColumn141.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn141.Name = "DataGridViewCheckBoxColumn141"
        '
        'DataGridViewTextBoxColumn654
        '
        Me.DataGridViewTextBoxColumn654.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn654.Name = "DataGridViewTextBoxColumn654"
        Me.DataGridViewTextBoxColumn654.Width = 150
        '
        'DataGridViewTextBoxColumn655
        '
        Me.DataGridViewTextBoxColumn655.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn655.Name = "DataGridViewTextBoxColumn655"
        Me.DataGridViewTextBoxColumn655.Width = 150
        '
        'DataGridViewTextBoxColumn696
        '
        Me.DataGridViewTextBoxColumn696.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn696.Name = "DataGridViewTextBoxColumn696"
        Me.DataGridViewTextBoxColumn696.Width = 50
        '
        'DataGridViewTextBoxColumn697
        '
        Me.DataGridViewTextBoxColumn697.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn697.Name = "DataGridViewTextBoxColumn697"
        Me.DataGridViewTextBoxColumn697.Width = 50
        '
        'DataGridViewTextBoxColumn698
        '
        Me.DataGridViewTextBoxColumn698.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn698.Name = "DataGridViewTextBoxColumn698"
        Me.DataGridViewTextBoxColumn698.Width = 50
        '
        'DataGridViewCheckBoxColumn142
        '
        Me.DataGridViewCheckBoxColumn142.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn142.Name = "DataGridViewCheckBoxColumn142"
        Me.DataGridViewCheckBoxColumn142.Width = 50
        '
        'DataGridViewTextBoxColumn699
        '
        Me.DataGridViewTextBoxColumn699.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn699.Name = "DataGridViewTextBoxColumn699"
        '
        'DataGridViewTextBoxColumn700
        '
        Me.DataGridViewTextBoxColumn700.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn700.Name = "DataGridViewTextBoxColumn700"
        '
        'DataGridViewTextBoxColumn701
        '
        Me.DataGridViewTextBoxColumn701.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn701.Name = "DataGridViewTextBoxColumn701"
        '
        'DataGridViewTextBoxColumn702
        '
        Me.DataGridViewTextBoxColumn702.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn702.Name = "DataGridViewTextBoxColumn702"
        '
        'DataGridViewCheckBoxColumn143
        '
        Me.DataGridViewCheckBoxColumn143.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn143.Name = "DataGridViewCheckBoxColumn143"
        '
        'DataGridViewTextBoxColumn703
        '
        Me.DataGridViewTextBoxColumn703.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn703.Name = "DataGridViewTextBoxColumn703"
        Me.DataGridViewTextBoxColumn703.Width = 150
        '
        'DataGridViewTextBoxColumn704
        '
        Me.DataGridViewTextBoxColumn704.HeaderText = "VersionSoftware"

    End Sub
#End Region
End Class
