Partial Class FormServer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()

        'DataGridViewTextBoxColumn704
        Me.DataGridViewTextBoxColumn704.Name = "DataGridViewTextBoxColumn704"
        Me.DataGridViewTextBoxColumn704.Width = 150
        'DataGridViewTextBoxColumn705
        Me.DataGridViewTextBoxColumn705.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn705.Name = "DataGridViewTextBoxColumn705"
        Me.DataGridViewTextBoxColumn705.Width = 50
        'DataGridViewTextBoxColumn706
        Me.DataGridViewTextBoxColumn706.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn706.Name = "DataGridViewTextBoxColumn706"
        Me.DataGridViewTextBoxColumn706.Width = 50
        'DataGridViewTextBoxColumn707
        Me.DataGridViewTextBoxColumn707.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn707.Name = "DataGridViewTextBoxColumn707"
        Me.DataGridViewTextBoxColumn707.Width = 50
        'DataGridViewCheckBoxColumn144
        Me.DataGridViewCheckBoxColumn144.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn144.Name = "DataGridViewCheckBoxColumn144"
        Me.DataGridViewCheckBoxColumn144.Width = 50
        'DataGridViewTextBoxColumn708
        Me.DataGridViewTextBoxColumn708.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn708.Name = "DataGridViewTextBoxColumn708"
        'DataGridViewTextBoxColumn709
        Me.DataGridViewTextBoxColumn709.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn709.Name = "DataGridViewTextBoxColumn709"
        'DataGridViewTextBoxColumn710
        Me.DataGridViewTextBoxColumn710.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn710.Name = "DataGridViewTextBoxColumn710"
        'DataGridViewTextBoxColumn711
        Me.DataGridViewTextBoxColumn711.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn711.Name = "DataGridViewTextBoxColumn711"
        'DataGridViewCheckBoxColumn145
        Me.DataGridViewCheckBoxColumn145.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn145.Name = "DataGridViewCheckBoxColumn145"
        'DataGridViewTextBoxColumn712
        Me.DataGridViewTextBoxColumn712.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn712.Name = "DataGridViewTextBoxColumn712"
        Me.DataGridViewTextBoxColumn712.Width = 150
        'DataGridViewTextBoxColumn713
        Me.DataGridViewTextBoxColumn713.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn713.Name = "DataGridViewTextBoxColumn713"
        Me.DataGridViewTextBoxColumn713.Width = 150
        'DataGridViewTextBoxColumn714
        Me.DataGridViewTextBoxColumn714.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn714.Name = "DataGridViewTextBoxColumn714"
        Me.DataGridViewTextBoxColumn714.Width = 50
        'DataGridViewTextBoxColumn715
        Me.DataGridViewTextBoxColumn715.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn715.Name = "DataGridViewTextBoxColumn715"
        Me.DataGridViewTextBoxColumn715.Width = 50
        'DataGridViewTextBoxColumn716
        Me.DataGridViewTextBoxColumn716.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn716.Name = "DataGridViewTextBoxColumn716"
        Me.DataGridViewTextBoxColumn716.Width = 50
        'DataGridViewCheckBoxColumn146
        Me.DataGridViewCheckBoxColumn146.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn146.Name = "DataGridViewCheckBoxColumn146"
        Me.DataGridViewCheckBoxColumn146.Width = 50
        'DataGridViewTextBoxColumn717
        Me.DataGridViewTextBoxColumn717.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn717.Name = "DataGridViewTextBoxColumn717"
        'DataGridViewTextBoxColumn718
        Me.DataGridViewTextBoxColumn718.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn718.Name = "DataGridViewTextBoxColumn718"
        'DataGridViewTextBoxColumn719
        Me.DataGridViewTextBoxColumn719.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn719.Name = "DataGridViewTextBoxColumn719"
        'DataGridViewTextBoxColumn720
        Me.DataGridViewTextBoxColumn720.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn720.Name = "DataGridViewTextBoxColumn720"
        'DataGridViewCheckBoxColumn147
        Me.DataGridViewCheckBoxColumn147.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn147.Name = "DataGridViewCheckBoxColumn147"
        'DataGridViewTextBoxColumn721
        Me.DataGridViewTextBoxColumn721.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn721.Name = "DataGridViewTextBoxColumn721"
        Me.DataGridViewTextBoxColumn721.Width = 150
        'DataGridViewTextBoxColumn722
        Me.DataGridViewTextBoxColumn722.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn722.Name = "DataGridViewTextBoxColumn722"
        Me.DataGridViewTextBoxColumn722.Width = 150
        'DataGridViewTextBoxColumn723
        Me.DataGridViewTextBoxColumn723.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn723.Name = "DataGridViewTextBoxColumn723"
        Me.DataGridViewTextBoxColumn723.Width = 50
        'DataGridViewTextBoxColumn724
        Me.DataGridViewTextBoxColumn724.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn724.Name = "DataGridViewTextBoxColumn724"
        Me.DataGridViewTextBoxColumn724.Width = 50
        'DataGridViewTextBoxColumn725
        Me.DataGridViewTextBoxColumn725.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn725.Name = "DataGridViewTextBoxColumn725"
        Me.DataGridViewTextBoxColumn725.Width = 50
        'DataGridViewCheckBoxColumn148
        Me.DataGridViewCheckBoxColumn148.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn148.Name = "DataGridViewCheckBoxColumn148"
        Me.DataGridViewCheckBoxColumn148.Width = 50
        'DataGridViewTextBoxColumn726
        Me.DataGridViewTextBoxColumn726.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn726.Name = "DataGridViewTextBoxColumn726"
        'DataGridViewTextBoxColumn727
        Me.DataGridViewTextBoxColumn727.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn727.Name = "DataGridViewTextBoxColumn727"
        'DataGridViewTextBoxColumn728
        Me.DataGridViewTextBoxColumn728.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn728.Name = "DataGridViewTextBoxColumn728"
        'DataGridViewTextBoxColumn729
        Me.DataGridViewTextBoxColumn729.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn729.Name = "DataGridViewTextBoxColumn729"
        'DataGridViewCheckBoxColumn149
        Me.DataGridViewCheckBoxColumn149.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn149.Name = "DataGridViewCheckBoxColumn149"
        'DataGridViewTextBoxColumn730
        Me.DataGridViewTextBoxColumn730.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn730.Name = "DataGridViewTextBoxColumn730"
        Me.DataGridViewTextBoxColumn730.Width = 150
        'DataGridViewTextBoxColumn731
        Me.DataGridViewTextBoxColumn731.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn731.Name = "DataGridViewTextBoxColumn731"
        Me.DataGridViewTextBoxColumn731.Width = 150
        'DataGridViewTextBoxColumn732
        Me.DataGridViewTextBoxColumn732.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn732.Name = "DataGridViewTextBoxColumn732"
        Me.DataGridViewTextBoxColumn732.Width = 50
        'DataGridViewTextBoxColumn733
        Me.DataGridViewTextBoxColumn733.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn733.Name = "DataGridViewTextBoxColumn733"
        Me.DataGridViewTextBoxColumn733.Width = 50
        'DataGridViewTextBoxColumn734
        Me.DataGridViewTextBoxColumn734.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn734.Name = "DataGridViewTextBoxColumn734"
        Me.DataGridViewTextBoxColumn734.Width = 50
        'DataGridViewCheckBoxColumn150
        Me.DataGridViewCheckBoxColumn150.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn150.Name = "DataGridViewCheckBoxColumn150"
        Me.DataGridViewCheckBoxColumn150.Width = 50
        'DataGridViewTextBoxColumn735
        Me.DataGridViewTextBoxColumn735.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn735.Name = "DataGridViewTextBoxColumn735"
        'DataGridViewTextBoxColumn736
        Me.DataGridViewTextBoxColumn736.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn736.Name = "DataGridViewTextBoxColumn736"
        'DataGridViewTextBoxColumn737
        Me.DataGridViewTextBoxColumn737.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn737.Name = "DataGridViewTextBoxColumn737"
        'DataGridViewTextBoxColumn738
        Me.DataGridViewTextBoxColumn738.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn738.Name = "DataGridViewTextBoxColumn738"
        'DataGridViewCheckBoxColumn151
        Me.DataGridViewCheckBoxColumn151.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn151.Name = "DataGridViewCheckBoxColumn151"
        'DataGridViewTextBoxColumn739
        Me.DataGridViewTextBoxColumn739.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn739.Name = "DataGridViewTextBoxColumn739"
        Me.DataGridViewTextBoxColumn739.Width = 150
        'DataGridViewTextBoxColumn740
        Me.DataGridViewTextBoxColumn740.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn740.Name = "DataGridViewTextBoxColumn740"
        Me.DataGridViewTextBoxColumn740.Width = 150
        'DataGridViewTextBoxColumn741
        Me.DataGridViewTextBoxColumn741.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn741.Name = "DataGridViewTextBoxColumn741"
        Me.DataGridViewTextBoxColumn741.Width = 50
        'DataGridViewTextBoxColumn742
        Me.DataGridViewTextBoxColumn742.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn742.Name = "DataGridViewTextBoxColumn742"
        Me.DataGridViewTextBoxColumn742.Width = 50
        'DataGridViewTextBoxColumn743
        Me.DataGridViewTextBoxColumn743.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn743.Name = "DataGridViewTextBoxColumn743"
        Me.DataGridViewTextBoxColumn743.Width = 50
        'DataGridViewCheckBoxColumn152
        Me.DataGridViewCheckBoxColumn152.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn152.Name = "DataGridViewCheckBoxColumn152"
        Me.DataGridViewCheckBoxColumn152.Width = 50
        'DataGridViewTextBoxColumn744
        Me.DataGridViewTextBoxColumn744.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn744.Name = "DataGridViewTextBoxColumn744"
        'DataGridViewTextBoxColumn745
        Me.DataGridViewTextBoxColumn745.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn745.Name = "DataGridViewTextBoxColumn745"
        'DataGridViewTextBoxColumn746
        Me.DataGridViewTextBoxColumn746.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn746.Name = "DataGridViewTextBoxColumn746"
        'DataGridViewTextBoxColumn747
        Me.DataGridViewTextBoxColumn747.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn747.Name = "DataGridViewTextBoxColumn747"
        'DataGridViewCheckBoxColumn153
        Me.DataGridViewCheckBoxColumn153.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn153.Name = "DataGridViewCheckBoxColumn153"
        'DataGridViewTextBoxColumn748
        Me.DataGridViewTextBoxColumn748.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn748.Name = "DataGridViewTextBoxColumn748"
        Me.DataGridViewTextBoxColumn748.Width = 150
        'DataGridViewTextBoxColumn749
        Me.DataGridViewTextBoxColumn749.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn749.Name = "DataGridViewTextBoxColumn749"
        Me.DataGridViewTextBoxColumn749.Width = 150
        'DataGridViewTextBoxColumn750
        Me.DataGridViewTextBoxColumn750.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn750.Name = "DataGridViewTextBoxColumn750"
        Me.DataGridViewTextBoxColumn750.Width = 50
        'DataGridViewTextBoxColumn751
        Me.DataGridViewTextBoxColumn751.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn751.Name = "DataGridViewTextBoxColumn751"
        Me.DataGridViewTextBoxColumn751.Width = 50
        'DataGridViewTextBoxColumn752
        Me.DataGridViewTextBoxColumn752.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn752.Name = "DataGridViewTextBoxColumn752"
        Me.DataGridViewTextBoxColumn752.Width = 50
        'DataGridViewCheckBoxColumn154
        Me.DataGridViewCheckBoxColumn154.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn154.Name = "DataGridViewCheckBoxColumn154"
        Me.DataGridViewCheckBoxColumn154.Width = 50
        'DataGridViewTextBoxColumn753
        Me.DataGridViewTextBoxColumn753.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn753.Name = "DataGridViewTextBoxColumn753"
        'DataGridViewTextBoxColumn754
        Me.DataGridViewTextBoxColumn754.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn754.Name = "DataGridViewTextBoxColumn754"
        'DataGridViewTextBoxColumn755
        Me.DataGridViewTextBoxColumn755.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn755.Name = "DataGridViewTextBoxColumn755"
        'DataGridViewTextBoxColumn756
        Me.DataGridViewTextBoxColumn756.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn756.Name = "DataGridViewTextBoxColumn756"
        'DataGridViewCheckBoxColumn155
        Me.DataGridViewCheckBoxColumn155.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn155.Name = "DataGridViewCheckBoxColumn155"
        'DataGridViewTextBoxColumn757
        Me.DataGridViewTextBoxColumn757.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn757.Name = "DataGridViewTextBoxColumn757"
        Me.DataGridViewTextBoxColumn757.Width = 150
        'DataGridViewTextBoxColumn758
        Me.DataGridViewTextBoxColumn758.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn758.Name = "DataGridViewTextBoxColumn758"
        Me.DataGridViewTextBoxColumn758.Width = 150
        'DataGridViewTextBoxColumn759
        Me.DataGridViewTextBoxColumn759.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn759.Name = "DataGridViewTextBoxColumn759"
        Me.DataGridViewTextBoxColumn759.Width = 50
        'DataGridViewTextBoxColumn760
        Me.DataGridViewTextBoxColumn760.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn760.Name = "DataGridViewTextBoxColumn760"
        Me.DataGridViewTextBoxColumn760.Width = 50
        'DataGridViewTextBoxColumn761
        Me.DataGridViewTextBoxColumn761.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn761.Name = "DataGridViewTextBoxColumn761"
        Me.DataGridViewTextBoxColumn761.Width = 50
        'DataGridViewCheckBoxColumn156
        Me.DataGridViewCheckBoxColumn156.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn156.Name = "DataGridViewCheckBoxColumn156"
        Me.DataGridViewCheckBoxColumn156.Width = 50
        'DataGridViewTextBoxColumn762
        Me.DataGridViewTextBoxColumn762.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn762.Name = "DataGridViewTextBoxColumn762"
        'DataGridViewTextBoxColumn763
        Me.DataGridViewTextBoxColumn763.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn763.Name = "DataGridViewTextBoxColumn763"
        'DataGridViewTextBoxColumn764
        Me.DataGridViewTextBoxColumn764.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn764.Name = "DataGridViewTextBoxColumn764"
        'DataGridViewTextBoxColumn765
        Me.DataGridViewTextBoxColumn765.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn765.Name = "DataGridViewTextBoxColumn765"
        'DataGridViewCheckBoxColumn157
        Me.DataGridViewCheckBoxColumn157.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn157.Name = "DataGridViewCheckBoxColumn157"
        'DataGridViewTextBoxColumn766
        Me.DataGridViewTextBoxColumn766.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn766.Name = "DataGridViewTextBoxColumn766"
        Me.DataGridViewTextBoxColumn766.Width = 150
        'DataGridViewTextBoxColumn767
        Me.DataGridViewTextBoxColumn767.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn767.Name = "DataGridViewTextBoxColumn767"
        Me.DataGridViewTextBoxColumn767.Width = 150
        'DataGridViewTextBoxColumn768
        Me.DataGridViewTextBoxColumn768.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn768.Name = "DataGridViewTextBoxColumn768"
        Me.DataGridViewTextBoxColumn768.Width = 50
        'DataGridViewTextBoxColumn769
        Me.DataGridViewTextBoxColumn769.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn769.Name = "DataGridViewTextBoxColumn769"
        Me.DataGridViewTextBoxColumn769.Width = 50
        'DataGridViewTextBoxColumn770
        Me.DataGridViewTextBoxColumn770.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn770.Name = "DataGridViewTextBoxColumn770"
        Me.DataGridViewTextBoxColumn770.Width = 50
        'DataGridViewCheckBoxColumn158
        Me.DataGridViewCheckBoxColumn158.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn158.Name = "DataGridViewCheckBoxColumn158"
        Me.DataGridViewCheckBoxColumn158.Width = 50
        'DataGridViewTextBoxColumn771
        Me.DataGridViewTextBoxColumn771.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn771.Name = "DataGridViewTextBoxColumn771"
        'DataGridViewTextBoxColumn772
        Me.DataGridViewTextBoxColumn772.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn772.Name = "DataGridViewTextBoxColumn772"
        'DataGridViewTextBoxColumn773
        Me.DataGridViewTextBoxColumn773.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn773.Name = "DataGridViewTextBoxColumn773"
        'DataGridViewTextBoxColumn774
        Me.DataGridViewTextBoxColumn774.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn774.Name = "DataGridViewTextBoxColumn774"
        'DataGridViewCheckBoxColumn159
        Me.DataGridViewCheckBoxColumn159.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn159.Name = "DataGridViewCheckBoxColumn159"
        'DataGridViewTextBoxColumn775
        Me.DataGridViewTextBoxColumn775.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn775.Name = "DataGridViewTextBoxColumn775"
        Me.DataGridViewTextBoxColumn775.Width = 150
        'DataGridViewTextBoxColumn776
        Me.DataGridViewTextBoxColumn776.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn776.Name = "DataGridViewTextBoxColumn776"
        Me.DataGridViewTextBoxColumn776.Width = 150
        'DataGridViewTextBoxColumn777
        Me.DataGridViewTextBoxColumn777.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn777.Name = "DataGridViewTextBoxColumn777"
        Me.DataGridViewTextBoxColumn777.Width = 50
        'DataGridViewTextBoxColumn778
        Me.DataGridViewTextBoxColumn778.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn778.Name = "DataGridViewTextBoxColumn778"
        Me.DataGridViewTextBoxColumn778.Width = 50
        'DataGridViewTextBoxColumn779
        Me.DataGridViewTextBoxColumn779.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn779.Name = "DataGridViewTextBoxColumn779"
        Me.DataGridViewTextBoxColumn779.Width = 50
        'DataGridViewCheckBoxColumn160
        Me.DataGridViewCheckBoxColumn160.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn160.Name = "DataGridViewCheckBoxColumn160"
        Me.DataGridViewCheckBoxColumn160.Width = 50
        'DataGridViewTextBoxColumn780
        Me.DataGridViewTextBoxColumn780.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn780.Name = "DataGridViewTextBoxColumn780"
        'DataGridViewTextBoxColumn781
        Me.DataGridViewTextBoxColumn781.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn781.Name = "DataGridViewTextBoxColumn781"
        'DataGridViewTextBoxColumn782
        Me.DataGridViewTextBoxColumn782.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn782.Name = "DataGridViewTextBoxColumn782"
        'DataGridViewTextBoxColumn783
        Me.DataGridViewTextBoxColumn783.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn783.Name = "DataGridViewTextBoxColumn783"
        'DataGridViewCheckBoxColumn161
        Me.DataGridViewCheckBoxColumn161.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn161.Name = "DataGridViewCheckBoxColumn161"
        'DataGridViewTextBoxColumn784
        Me.DataGridViewTextBoxColumn784.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn784.Name = "DataGridViewTextBoxColumn784"
        Me.DataGridViewTextBoxColumn784.Width = 150
        'DataGridViewTextBoxColumn785
        Me.DataGridViewTextBoxColumn785.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn785.Name = "DataGridViewTextBoxColumn785"
        Me.DataGridViewTextBoxColumn785.Width = 150
        'DataGridViewTextBoxColumn786
        Me.DataGridViewTextBoxColumn786.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn786.Name = "DataGridViewTextBoxColumn786"
        Me.DataGridViewTextBoxColumn786.Width = 50
        'DataGridViewTextBoxColumn787
        Me.DataGridViewTextBoxColumn787.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn787.Name = "DataGridViewTextBoxColumn787"
        Me.DataGridViewTextBoxColumn787.Width = 50
        'DataGridViewTextBoxColumn788
        Me.DataGridViewTextBoxColumn788.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn788.Name = "DataGridViewTextBoxColumn788"
        Me.DataGridViewTextBoxColumn788.Width = 50
        'DataGridViewCheckBoxColumn162
        Me.DataGridViewCheckBoxColumn162.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn162.Name = "DataGridViewCheckBoxColumn162"
        Me.DataGridViewCheckBoxColumn162.Width = 50
        'DataGridViewTextBoxColumn789
        Me.DataGridViewTextBoxColumn789.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn789.Name = "DataGridViewTextBoxColumn789"
        'DataGridViewTextBoxColumn790
        Me.DataGridViewTextBoxColumn790.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn790.Name = "DataGridViewTextBoxColumn790"
        'DataGridViewTextBoxColumn791
        Me.DataGridViewTextBoxColumn791.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn791.Name = "DataGridViewTextBoxColumn791"
        'DataGridViewTextBoxColumn792
        Me.DataGridViewTextBoxColumn792.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn792.Name = "DataGridViewTextBoxColumn792"
        'DataGridViewCheckBoxColumn163
        Me.DataGridViewCheckBoxColumn163.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn163.Name = "DataGridViewCheckBoxColumn163"
        'DataGridViewTextBoxColumn793
        Me.DataGridViewTextBoxColumn793.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn793.Name = "DataGridViewTextBoxColumn793"
        Me.DataGridViewTextBoxColumn793.Width = 150
        'DataGridViewTextBoxColumn794
        Me.DataGridViewTextBoxColumn794.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn794.Name = "DataGridViewTextBoxColumn794"
        Me.DataGridViewTextBoxColumn794.Width = 150
        'DataGridViewTextBoxColumn795
        Me.DataGridViewTextBoxColumn795.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn795.Name = "DataGridViewTextBoxColumn795"
        Me.DataGridViewTextBoxColumn795.Width = 50
        'DataGridViewTextBoxColumn796
        Me.DataGridViewTextBoxColumn796.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn796.Name = "DataGridViewTextBoxColumn796"
        Me.DataGridViewTextBoxColumn796.Width = 50
        'DataGridViewTextBoxColumn797
        Me.DataGridViewTextBoxColumn797.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn797.Name = "DataGridViewTextBoxColumn797"
        Me.DataGridViewTextBoxColumn797.Width = 50
        'DataGridViewCheckBoxColumn164
        Me.DataGridViewCheckBoxColumn164.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn164.Name = "DataGridViewCheckBoxColumn164"
        Me.DataGridViewCheckBoxColumn164.Width = 50
        'DataGridViewTextBoxColumn798
        Me.DataGridViewTextBoxColumn798.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn798.Name = "DataGridViewTextBoxColumn798"
        'DataGridViewTextBoxColumn799
        Me.DataGridViewTextBoxColumn799.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn799.Name = "DataGridViewTextBoxColumn799"
        'DataGridViewTextBoxColumn800
        Me.DataGridViewTextBoxColumn800.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn800.Name = "DataGridViewTextBoxColumn800"
        'DataGridViewTextBoxColumn801
        Me.DataGridViewTextBoxColumn801.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn801.Name = "DataGridViewTextBoxColumn801"
        'DataGridViewCheckBoxColumn165
        Me.DataGridViewCheckBoxColumn165.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn165.Name = "DataGridViewCheckBoxColumn165"
        'DataGridViewTextBoxColumn802
        Me.DataGridViewTextBoxColumn802.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn802.Name = "DataGridViewTextBoxColumn802"
        Me.DataGridViewTextBoxColumn802.Width = 150
        'DataGridViewTextBoxColumn803
        Me.DataGridViewTextBoxColumn803.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn803.Name = "DataGridViewTextBoxColumn803"
        Me.DataGridViewTextBoxColumn803.Width = 150
        'DataGridViewTextBoxColumn804
        Me.DataGridViewTextBoxColumn804.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn804.Name = "DataGridViewTextBoxColumn804"
        Me.DataGridViewTextBoxColumn804.Width = 50
        'DataGridViewTextBoxColumn805
        Me.DataGridViewTextBoxColumn805.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn805.Name = "DataGridViewTextBoxColumn805"
        Me.DataGridViewTextBoxColumn805.Width = 50
        'DataGridViewTextBoxColumn806
        Me.DataGridViewTextBoxColumn806.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn806.Name = "DataGridViewTextBoxColumn806"
        Me.DataGridViewTextBoxColumn806.Width = 50
        'DataGridViewCheckBoxColumn166
        Me.DataGridViewCheckBoxColumn166.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn166.Name = "DataGridViewCheckBoxColumn166"
        Me.DataGridViewCheckBoxColumn166.Width = 50
        'DataGridViewTextBoxColumn807
        Me.DataGridViewTextBoxColumn807.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn807.Name = "DataGridViewTextBoxColumn807"
        'DataGridViewTextBoxColumn808
        Me.DataGridViewTextBoxColumn808.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn808.Name = "DataGridViewTextBoxColumn808"
        'DataGridViewTextBoxColumn809
        Me.DataGridViewTextBoxColumn809.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn809.Name = "DataGridViewTextBoxColumn809"
        'DataGridViewTextBoxColumn810
        Me.DataGridViewTextBoxColumn810.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn810.Name = "DataGridViewTextBoxColumn810"
        'DataGridViewCheckBoxColumn167
        Me.DataGridViewCheckBoxColumn167.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn167.Name = "DataGridViewCheckBoxColumn167"
        'DataGridViewTextBoxColumn811
        Me.DataGridViewTextBoxColumn811.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn811.Name = "DataGridViewTextBoxColumn811"
        Me.DataGridViewTextBoxColumn811.Width = 150
        'DataGridViewTextBoxColumn812
        Me.DataGridViewTextBoxColumn812.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn812.Name = "DataGridViewTextBoxColumn812"
        Me.DataGridViewTextBoxColumn812.Width = 150
        'DataGridViewTextBoxColumn813
        Me.DataGridViewTextBoxColumn813.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn813.Name = "DataGridViewTextBoxColumn813"
        Me.DataGridViewTextBoxColumn813.Width = 50
        'DataGridViewTextBoxColumn814
        Me.DataGridViewTextBoxColumn814.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn814.Name = "DataGridViewTextBoxColumn814"
        Me.DataGridViewTextBoxColumn814.Width = 50
        'DataGridViewTextBoxColumn815
        Me.DataGridViewTextBoxColumn815.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn815.Name = "DataGridViewTextBoxColumn815"
        Me.DataGridViewTextBoxColumn815.Width = 50
        'DataGridViewCheckBoxColumn168
        Me.DataGridViewCheckBoxColumn168.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn168.Name = "DataGridViewCheckBoxColumn168"
        Me.DataGridViewCheckBoxColumn168.Width = 50
        'DataGridViewTextBoxColumn816
        Me.DataGridViewTextBoxColumn816.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn816.Name = "DataGridViewTextBoxColumn816"
        'DataGridViewTextBoxColumn817
        Me.DataGridViewTextBoxColumn817.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn817.Name = "DataGridViewTextBoxColumn817"
        'DataGridViewTextBoxColumn818
        Me.DataGridViewTextBoxColumn818.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn818.Name = "DataGridViewTextBoxColumn818"
        'DataGridViewTextBoxColumn819
        Me.DataGridViewTextBoxColumn819.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn819.Name = "DataGridViewTextBoxColumn819"
        'DataGridViewCheckBoxColumn169
        Me.DataGridViewCheckBoxColumn169.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn169.Name = "DataGridViewCheckBoxColumn169"
        'DataGridViewTextBoxColumn820
        Me.DataGridViewTextBoxColumn820.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn820.Name = "DataGridViewTextBoxColumn820"
        Me.DataGridViewTextBoxColumn820.Width = 150
        'DataGridViewTextBoxColumn821
        Me.DataGridViewTextBoxColumn821.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn821.Name = "DataGridViewTextBoxColumn821"
        Me.DataGridViewTextBoxColumn821.Width = 150
        'DataGridViewTextBoxColumn822
        Me.DataGridViewTextBoxColumn822.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn822.Name = "DataGridViewTextBoxColumn822"
        Me.DataGridViewTextBoxColumn822.Width = 50
        'DataGridViewTextBoxColumn823
        Me.DataGridViewTextBoxColumn823.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn823.Name = "DataGridViewTextBoxColumn823"
        Me.DataGridViewTextBoxColumn823.Width = 50
        'DataGridViewTextBoxColumn824
        Me.DataGridViewTextBoxColumn824.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn824.Name = "DataGridViewTextBoxColumn824"
        Me.DataGridViewTextBoxColumn824.Width = 50
        'DataGridViewCheckBoxColumn170
        Me.DataGridViewCheckBoxColumn170.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn170.Name = "DataGridViewCheckBoxColumn170"
        Me.DataGridViewCheckBoxColumn170.Width = 50
        'DataGridViewTextBoxColumn825
        Me.DataGridViewTextBoxColumn825.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn825.Name = "DataGridViewTextBoxColumn825"
        'DataGridViewTextBoxColumn826
        Me.DataGridViewTextBoxColumn826.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn826.Name = "DataGridViewTextBoxColumn826"
        'DataGridViewTextBoxColumn827
        Me.DataGridViewTextBoxColumn827.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn827.Name = "DataGridViewTextBoxColumn827"
        'DataGridViewTextBoxColumn828
        Me.DataGridViewTextBoxColumn828.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn828.Name = "DataGridViewTextBoxColumn828"
        'DataGridViewCheckBoxColumn171
        Me.DataGridViewCheckBoxColumn171.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn171.Name = "DataGridViewCheckBoxColumn171"
        'DataGridViewTextBoxColumn829
        Me.DataGridViewTextBoxColumn829.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn829.Name = "DataGridViewTextBoxColumn829"
        Me.DataGridViewTextBoxColumn829.Width = 150
        'DataGridViewTextBoxColumn830
        Me.DataGridViewTextBoxColumn830.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn830.Name = "DataGridViewTextBoxColumn830"
        Me.DataGridViewTextBoxColumn830.Width = 150
        'DataGridViewTextBoxColumn831
        Me.DataGridViewTextBoxColumn831.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn831.Name = "DataGridViewTextBoxColumn831"
        Me.DataGridViewTextBoxColumn831.Width = 50
        'DataGridViewTextBoxColumn832
        Me.DataGridViewTextBoxColumn832.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn832.Name = "DataGridViewTextBoxColumn832"
        Me.DataGridViewTextBoxColumn832.Width = 50
        'DataGridViewTextBoxColumn833
        Me.DataGridViewTextBoxColumn833.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn833.Name = "DataGridViewTextBoxColumn833"
        Me.DataGridViewTextBoxColumn833.Width = 50
        'DataGridViewCheckBoxColumn172
        Me.DataGridViewCheckBoxColumn172.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn172.Name = "DataGridViewCheckBoxColumn172"
        Me.DataGridViewCheckBoxColumn172.Width = 50
        'DataGridViewTextBoxColumn834
        Me.DataGridViewTextBoxColumn834.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn834.Name = "DataGridViewTextBoxColumn834"
        'DataGridViewTextBoxColumn835
        Me.DataGridViewTextBoxColumn835.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn835.Name = "DataGridViewTextBoxColumn835"
        'DataGridViewTextBoxColumn836
        Me.DataGridViewTextBoxColumn836.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn836.Name = "DataGridViewTextBoxColumn836"
        'DataGridViewTextBoxColumn837
        Me.DataGridViewTextBoxColumn837.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn837.Name = "DataGridViewTextBoxColumn837"
        'DataGridViewCheckBoxColumn173
        Me.DataGridViewCheckBoxColumn173.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn173.Name = "DataGridViewCheckBoxColumn173"
        'DataGridViewTextBoxColumn838
        Me.DataGridViewTextBoxColumn838.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn838.Name = "DataGridViewTextBoxColumn838"
        Me.DataGridViewTextBoxColumn838.Width = 150
        'DataGridViewTextBoxColumn839
        Me.DataGridViewTextBoxColumn839.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn839.Name = "DataGridViewTextBoxColumn839"
        Me.DataGridViewTextBoxColumn839.Width = 150
        'DataGridViewTextBoxColumn840
        Me.DataGridViewTextBoxColumn840.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn840.Name = "DataGridViewTextBoxColumn840"
        Me.DataGridViewTextBoxColumn840.Width = 50
        'DataGridViewTextBoxColumn841
        Me.DataGridViewTextBoxColumn841.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn841.Name = "DataGridViewTextBoxColumn841"
        Me.DataGridViewTextBoxColumn841.Width = 50
        'DataGridViewTextBoxColumn842
        Me.DataGridViewTextBoxColumn842.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn842.Name = "DataGridViewTextBoxColumn842"
        Me.DataGridViewTextBoxColumn842.Width = 50
        'DataGridViewCheckBoxColumn174
        Me.DataGridViewCheckBoxColumn174.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn174.Name = "DataGridViewCheckBoxColumn174"
        Me.DataGridViewCheckBoxColumn174.Width = 50
        'DataGridViewTextBoxColumn843
        Me.DataGridViewTextBoxColumn843.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn843.Name = "DataGridViewTextBoxColumn843"
        'DataGridViewTextBoxColumn844
        Me.DataGridViewTextBoxColumn844.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn844.Name = "DataGridViewTextBoxColumn844"
        'DataGridViewTextBoxColumn845
        Me.DataGridViewTextBoxColumn845.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn845.Name = "DataGridViewTextBoxColumn845"
        'DataGridViewTextBoxColumn846
        Me.DataGridViewTextBoxColumn846.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn846.Name = "DataGridViewTextBoxColumn846"
        'DataGridViewCheckBoxColumn175
        Me.DataGridViewCheckBoxColumn175.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn175.Name = "DataGridViewCheckBoxColumn175"
        'DataGridViewTextBoxColumn847
        Me.DataGridViewTextBoxColumn847.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn847.Name = "DataGridViewTextBoxColumn847"
        Me.DataGridViewTextBoxColumn847.Width = 150
        'DataGridViewTextBoxColumn848
        Me.DataGridViewTextBoxColumn848.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn848.Name = "DataGridViewTextBoxColumn848"
        Me.DataGridViewTextBoxColumn848.Width = 150
        'DataGridViewTextBoxColumn849
        Me.DataGridViewTextBoxColumn849.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn849.Name = "DataGridViewTextBoxColumn849"
        Me.DataGridViewTextBoxColumn849.Width = 50
        'DataGridViewTextBoxColumn850
        Me.DataGridViewTextBoxColumn850.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn850.Name = "DataGridViewTextBoxColumn850"
        Me.DataGridViewTextBoxColumn850.Width = 50
        'DataGridViewTextBoxColumn851
        Me.DataGridViewTextBoxColumn851.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn851.Name = "DataGridViewTextBoxColumn851"
        Me.DataGridViewTextBoxColumn851.Width = 50
        'DataGridViewCheckBoxColumn176
        Me.DataGridViewCheckBoxColumn176.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn176.Name = "DataGridViewCheckBoxColumn176"
        Me.DataGridViewCheckBoxColumn176.Width = 50
        'DataGridViewTextBoxColumn852
        Me.DataGridViewTextBoxColumn852.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn852.Name = "DataGridViewTextBoxColumn852"
        'DataGridViewTextBoxColumn853
        Me.DataGridViewTextBoxColumn853.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn853.Name = "DataGridViewTextBoxColumn853"
        'DataGridViewTextBoxColumn854
        Me.DataGridViewTextBoxColumn854.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn854.Name = "DataGridViewTextBoxColumn854"
        'DataGridViewTextBoxColumn855
        Me.DataGridViewTextBoxColumn855.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn855.Name = "DataGridViewTextBoxColumn855"
        'DataGridViewCheckBoxColumn177
        Me.DataGridViewCheckBoxColumn177.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn177.Name = "DataGridViewCheckBoxColumn177"
        'DataGridViewTextBoxColumn856
        Me.DataGridViewTextBoxColumn856.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn856.Name = "DataGridViewTextBoxColumn856"
        Me.DataGridViewTextBoxColumn856.Width = 150
        'DataGridViewTextBoxColumn857
        Me.DataGridViewTextBoxColumn857.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn857.Name = "DataGridViewTextBoxColumn857"
        Me.DataGridViewTextBoxColumn857.Width = 150
        'DataGridViewTextBoxColumn858
        Me.DataGridViewTextBoxColumn858.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn858.Name = "DataGridViewTextBoxColumn858"
        Me.DataGridViewTextBoxColumn858.Width = 50
        'DataGridViewTextBoxColumn859
        Me.DataGridViewTextBoxColumn859.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn859.Name = "DataGridViewTextBoxColumn859"
        Me.DataGridViewTextBoxColumn859.Width = 50
        'DataGridViewTextBoxColumn860
        Me.DataGridViewTextBoxColumn860.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn860.Name = "DataGridViewTextBoxColumn860"
        Me.DataGridViewTextBoxColumn860.Width = 50
        'DataGridViewCheckBoxColumn178
        Me.DataGridViewCheckBoxColumn178.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn178.Name = "DataGridViewCheckBoxColumn178"
        Me.DataGridViewCheckBoxColumn178.Width = 50
        'DataGridViewTextBoxColumn861
        Me.DataGridViewTextBoxColumn861.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn861.Name = "DataGridViewTextBoxColumn861"
        'DataGridViewTextBoxColumn862
        Me.DataGridViewTextBoxColumn862.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn862.Name = "DataGridViewTextBoxColumn862"
        'DataGridViewTextBoxColumn863
        Me.DataGridViewTextBoxColumn863.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn863.Name = "DataGridViewTextBoxColumn863"
        'DataGridViewTextBoxColumn864
        Me.DataGridViewTextBoxColumn864.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn864.Name = "DataGridViewTextBoxColumn864"
        'DataGridViewCheckBoxColumn179
        Me.DataGridViewCheckBoxColumn179.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn179.Name = "DataGridViewCheckBoxColumn179"
        'DataGridViewTextBoxColumn865
        Me.DataGridViewTextBoxColumn865.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn865.Name = "DataGridViewTextBoxColumn865"
        Me.DataGridViewTextBoxColumn865.Width = 150
        'DataGridViewTextBoxColumn866
        Me.DataGridViewTextBoxColumn866.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn866.Name = "DataGridViewTextBoxColumn866"
        Me.DataGridViewTextBoxColumn866.Width = 150
        'DataGridViewTextBoxColumn867
        Me.DataGridViewTextBoxColumn867.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn867.Name = "DataGridViewTextBoxColumn867"
        Me.DataGridViewTextBoxColumn867.Width = 50
        'DataGridViewTextBoxColumn868
        Me.DataGridViewTextBoxColumn868.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn868.Name = "DataGridViewTextBoxColumn868"
        Me.DataGridViewTextBoxColumn868.Width = 50
        'DataGridViewTextBoxColumn869
        Me.DataGridViewTextBoxColumn869.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn869.Name = "DataGridViewTextBoxColumn869"
        Me.DataGridViewTextBoxColumn869.Width = 50
        'DataGridViewCheckBoxColumn180
        Me.DataGridViewCheckBoxColumn180.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn180.Name = "DataGridViewCheckBoxColumn180"
        Me.DataGridViewCheckBoxColumn180.Width = 50
        'DataGridViewTextBoxColumn870
        Me.DataGridViewTextBoxColumn870.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn870.Name = "DataGridViewTextBoxColumn870"
        'DataGridViewTextBoxColumn871
        Me.DataGridViewTextBoxColumn871.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn871.Name = "DataGridViewTextBoxColumn871"
        'DataGridViewTextBoxColumn872
        Me.DataGridViewTextBoxColumn872.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn872.Name = "DataGridViewTextBoxColumn872"
        'DataGridViewTextBoxColumn873
        Me.DataGridViewTextBoxColumn873.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn873.Name = "DataGridViewTextBoxColumn873"
        'DataGridViewCheckBoxColumn181
        Me.DataGridViewCheckBoxColumn181.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn181.Name = "DataGridViewCheckBoxColumn181"
        'DataGridViewTextBoxColumn874
        Me.DataGridViewTextBoxColumn874.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn874.Name = "DataGridViewTextBoxColumn874"
        Me.DataGridViewTextBoxColumn874.Width = 150
        'DataGridViewTextBoxColumn875
        Me.DataGridViewTextBoxColumn875.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn875.Name = "DataGridViewTextBoxColumn875"
        Me.DataGridViewTextBoxColumn875.Width = 150
        'DataGridViewTextBoxColumn876
        Me.DataGridViewTextBoxColumn876.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn876.Name = "DataGridViewTextBoxColumn876"
        Me.DataGridViewTextBoxColumn876.Width = 50
        'DataGridViewTextBoxColumn877
        Me.DataGridViewTextBoxColumn877.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn877.Name = "DataGridViewTextBoxColumn877"
        Me.DataGridViewTextBoxColumn877.Width = 50
        'DataGridViewTextBoxColumn878
        Me.DataGridViewTextBoxColumn878.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn878.Name = "DataGridViewTextBoxColumn878"
        Me.DataGridViewTextBoxColumn878.Width = 50
        'DataGridViewCheckBoxColumn182
        Me.DataGridViewCheckBoxColumn182.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn182.Name = "DataGridViewCheckBoxColumn182"
        Me.DataGridViewCheckBoxColumn182.Width = 50
        'DataGridViewTextBoxColumn879
        Me.DataGridViewTextBoxColumn879.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn879.Name = "DataGridViewTextBoxColumn879"
        'DataGridViewTextBoxColumn880
        Me.DataGridViewTextBoxColumn880.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn880.Name = "DataGridViewTextBoxColumn880"
        'DataGridViewTextBoxColumn881
        Me.DataGridViewTextBoxColumn881.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn881.Name = "DataGridViewTextBoxColumn881"
        'DataGridViewTextBoxColumn882
        Me.DataGridViewTextBoxColumn882.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn882.Name = "DataGridViewTextBoxColumn882"
        'DataGridViewCheckBoxColumn183
        Me.DataGridViewCheckBoxColumn183.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn183.Name = "DataGridViewCheckBoxColumn183"
        'DataGridViewTextBoxColumn883
        Me.DataGridViewTextBoxColumn883.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn883.Name = "DataGridViewTextBoxColumn883"
        Me.DataGridViewTextBoxColumn883.Width = 150
        'DataGridViewTextBoxColumn884
        Me.DataGridViewTextBoxColumn884.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn884.Name = "DataGridViewTextBoxColumn884"
        Me.DataGridViewTextBoxColumn884.Width = 150
        'DataGridViewTextBoxColumn885
        Me.DataGridViewTextBoxColumn885.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn885.Name = "DataGridViewTextBoxColumn885"
        Me.DataGridViewTextBoxColumn885.Width = 50
        'DataGridViewTextBoxColumn886
        Me.DataGridViewTextBoxColumn886.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn886.Name = "DataGridViewTextBoxColumn886"
        Me.DataGridViewTextBoxColumn886.Width = 50
        'DataGridViewTextBoxColumn887
        Me.DataGridViewTextBoxColumn887.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn887.Name = "DataGridViewTextBoxColumn887"
        Me.DataGridViewTextBoxColumn887.Width = 50
        'DataGridViewCheckBoxColumn184
        Me.DataGridViewCheckBoxColumn184.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn184.Name = "DataGridViewCheckBoxColumn184"
        Me.DataGridViewCheckBoxColumn184.Width = 50
        'DataGridViewTextBoxColumn888
        Me.DataGridViewTextBoxColumn888.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn888.Name = "DataGridViewTextBoxColumn888"
        'DataGridViewTextBoxColumn889
        Me.DataGridViewTextBoxColumn889.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn889.Name = "DataGridViewTextBoxColumn889"
        'DataGridViewTextBoxColumn890
        Me.DataGridViewTextBoxColumn890.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn890.Name = "DataGridViewTextBoxColumn890"
        'DataGridViewTextBoxColumn891
        Me.DataGridViewTextBoxColumn891.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn891.Name = "DataGridViewTextBoxColumn891"
        'DataGridViewCheckBoxColumn185
        Me.DataGridViewCheckBoxColumn185.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn185.Name = "DataGridViewCheckBoxColumn185"
        'DataGridViewTextBoxColumn892
        Me.DataGridViewTextBoxColumn892.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn892.Name = "DataGridViewTextBoxColumn892"
        Me.DataGridViewTextBoxColumn892.Width = 150
        'DataGridViewTextBoxColumn893
        Me.DataGridViewTextBoxColumn893.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn893.Name = "DataGridViewTextBoxColumn893"
        Me.DataGridViewTextBoxColumn893.Width = 150
        'DataGridViewTextBoxColumn894
        Me.DataGridViewTextBoxColumn894.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn894.Name = "DataGridViewTextBoxColumn894"
        Me.DataGridViewTextBoxColumn894.Width = 50
        'DataGridViewTextBoxColumn895
        Me.DataGridViewTextBoxColumn895.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn895.Name = "DataGridViewTextBoxColumn895"
        Me.DataGridViewTextBoxColumn895.Width = 50
        'DataGridViewTextBoxColumn896
        Me.DataGridViewTextBoxColumn896.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn896.Name = "DataGridViewTextBoxColumn896"
        Me.DataGridViewTextBoxColumn896.Width = 50
        'DataGridViewCheckBoxColumn186
        Me.DataGridViewCheckBoxColumn186.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn186.Name = "DataGridViewCheckBoxColumn186"
        Me.DataGridViewCheckBoxColumn186.Width = 50
        'DataGridViewTextBoxColumn897
        Me.DataGridViewTextBoxColumn897.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn897.Name = "DataGridViewTextBoxColumn897"
        'DataGridViewTextBoxColumn898
        Me.DataGridViewTextBoxColumn898.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn898.Name = "DataGridViewTextBoxColumn898"
        'DataGridViewTextBoxColumn899
        Me.DataGridViewTextBoxColumn899.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn899.Name = "DataGridViewTextBoxColumn899"
        'DataGridViewTextBoxColumn900
        Me.DataGridViewTextBoxColumn900.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn900.Name = "DataGridViewTextBoxColumn900"
        'DataGridViewCheckBoxColumn187
        Me.DataGridViewCheckBoxColumn187.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn187.Name = "DataGridViewCheckBoxColumn187"
        'DataGridViewTextBoxColumn929
        Me.DataGridViewTextBoxColumn929.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn929.Name = "DataGridViewTextBoxColumn929"
        'DataGridViewTextBoxColumn930
        Me.DataGridViewTextBoxColumn930.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn930.Name = "DataGridViewTextBoxColumn930"
        'DataGridViewTextBoxColumn931
        Me.DataGridViewTextBoxColumn931.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn931.Name = "DataGridViewTextBoxColumn931"
        'DataGridViewTextBoxColumn932
        Me.DataGridViewTextBoxColumn932.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn932.Name = "DataGridViewTextBoxColumn932"
        'DataGridViewTextBoxColumn933
        Me.DataGridViewTextBoxColumn933.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn933.Name = "DataGridViewTextBoxColumn933"
        'DataGridViewTextBoxColumn934
        Me.DataGridViewTextBoxColumn934.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn934.Name = "DataGridViewTextBoxColumn934"
        'DataGridViewTextBoxColumn935
        Me.DataGridViewTextBoxColumn935.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn935.Name = "DataGridViewTextBoxColumn935"
        'DataGridViewTextBoxColumn936
        Me.DataGridViewTextBoxColumn936.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn936.Name = "DataGridViewTextBoxColumn936"
        'DataGridViewTextBoxColumn937
        Me.DataGridViewTextBoxColumn937.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn937.Name = "DataGridViewTextBoxColumn937"
        'DataGridViewTextBoxColumn938
        Me.DataGridViewTextBoxColumn938.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn938.Name = "DataGridViewTextBoxColumn938"
        'DataGridViewTextBoxColumn939
        Me.DataGridViewTextBoxColumn939.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn939.Name = "DataGridViewTextBoxColumn939"
        'DataGridViewTextBoxColumn940
        Me.DataGridViewTextBoxColumn940.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn940.Name = "DataGridViewTextBoxColumn940"
        'DataGridViewTextBoxColumn941
        Me.DataGridViewTextBoxColumn941.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn941.Name = "DataGridViewTextBoxColumn941"
        'DataGridViewTextBoxColumn942
        Me.DataGridViewTextBoxColumn942.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn942.Name = "DataGridViewTextBoxColumn942"
        'DataGridViewTextBoxColumn943
        Me.DataGridViewTextBoxColumn943.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn943.Name = "DataGridViewTextBoxColumn943"
        'DataGridViewTextBoxColumn944
        Me.DataGridViewTextBoxColumn944.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn944.Name = "DataGridViewTextBoxColumn944"
        'DataGridViewTextBoxColumn945
        Me.DataGridViewTextBoxColumn945.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn945.Name = "DataGridViewTextBoxColumn945"
        'DataGridViewTextBoxColumn946
        Me.DataGridViewTextBoxColumn946.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn946.Name = "DataGridViewTextBoxColumn946"
        'DataGridViewTextBoxColumn947
        Me.DataGridViewTextBoxColumn947.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn947.Name = "DataGridViewTextBoxColumn947"
        'DataGridViewTextBoxColumn948
        Me.DataGridViewTextBoxColumn948.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn948.Name = "DataGridViewTextBoxColumn948"
        'DataGridViewTextBoxColumn949
        Me.DataGridViewTextBoxColumn949.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn949.Name = "DataGridViewTextBoxColumn949"
        'DataGridViewTextBoxColumn950
        Me.DataGridViewTextBoxColumn950.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn950.Name = "DataGridViewTextBoxColumn950"
        'DataGridViewTextBoxColumn951
        Me.DataGridViewTextBoxColumn951.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn951.Name = "DataGridViewTextBoxColumn951"
        'DataGridViewTextBoxColumn952
        Me.DataGridViewTextBoxColumn952.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn952.Name = "DataGridViewTextBoxColumn952"
        'DataGridViewTextBoxColumn953
        Me.DataGridViewTextBoxColumn953.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn953.Name = "DataGridViewTextBoxColumn953"
        'TextBox2
        Me.TextBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.TextBox2.Location = New System.Drawing.Point(787, 14)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(369, 24)
        Me.TextBox2.TabIndex = 11
        Me.TextBox2.Visible = False
        'DataGridViewTextBoxColumn907
        Me.DataGridViewTextBoxColumn907.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn907.Name = "DataGridViewTextBoxColumn907"
        Me.DataGridViewTextBoxColumn907.Width = 50
        'DataGridViewTextBoxColumn908
        Me.DataGridViewTextBoxColumn908.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn908.Name = "DataGridViewTextBoxColumn908"
        Me.DataGridViewTextBoxColumn908.Width = 50
        'DataGridViewTextBoxColumn909
        Me.DataGridViewTextBoxColumn909.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn909.Name = "DataGridViewTextBoxColumn909"
        Me.DataGridViewTextBoxColumn909.Width = 50
        'DataGridViewTextBoxColumn910
        Me.DataGridViewTextBoxColumn910.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn910.Name = "DataGridViewTextBoxColumn910"
        'DataGridViewTextBoxColumn911
        Me.DataGridViewTextBoxColumn911.HeaderText = "ProcessName"
        Me.DataGridViewTextBoxColumn911.Name = "DataGridViewTextBoxColumn911"
        'DataGridViewTextBoxColumn912
        Me.DataGridViewTextBoxColumn912.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn912.Name = "DataGridViewTextBoxColumn912"
        'DataGridViewTextBoxColumn913
        Me.DataGridViewTextBoxColumn913.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn913.Name = "DataGridViewTextBoxColumn913"
        'DataGridViewCheckBoxColumn190
        Me.DataGridViewCheckBoxColumn190.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn190.Name = "DataGridViewCheckBoxColumn190"
        'DataGridViewTextBoxColumn905
        Me.DataGridViewTextBoxColumn905.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn905.Name = "DataGridViewTextBoxColumn905"
        Me.DataGridViewTextBoxColumn905.Width = 50
        'DataGridViewTextBoxColumn906
        Me.DataGridViewTextBoxColumn906.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn906.Name = "DataGridViewTextBoxColumn906"
        'DataGridViewTextBoxColumn914
        Me.DataGridViewTextBoxColumn914.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn914.Name = "DataGridViewTextBoxColumn914"
        'DataGridViewTextBoxColumn915
        Me.DataGridViewTextBoxColumn915.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn915.Name = "DataGridViewTextBoxColumn915"
        'DataGridViewTextBoxColumn916
        Me.DataGridViewTextBoxColumn916.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn916.Name = "DataGridViewTextBoxColumn916"
        'DataGridViewCheckBoxColumn189
        Me.DataGridViewCheckBoxColumn189.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn189.Name = "DataGridViewCheckBoxColumn189"
        'DataGridViewTextBoxColumn629
        Me.DataGridViewTextBoxColumn629.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn629.Name = "DataGridViewTextBoxColumn629"
        'DataGridViewTextBoxColumn630
        Me.DataGridViewTextBoxColumn630.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn630.Name = "DataGridViewTextBoxColumn630"
        'DataGridViewTextBoxColumn631
        Me.DataGridViewTextBoxColumn631.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn631.Name = "DataGridViewTextBoxColumn631"
        'DataGridViewCheckBoxColumn132
        Me.DataGridViewCheckBoxColumn132.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn132.Name = "DataGridViewCheckBoxColumn132"
        'DataGridViewTextBoxColumn647
        Me.DataGridViewTextBoxColumn647.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn647.Name = "DataGridViewTextBoxColumn647"
        Me.DataGridViewTextBoxColumn647.Width = 250
        'DataGridViewTextBoxColumn648
        Me.DataGridViewTextBoxColumn648.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn648.Name = "DataGridViewTextBoxColumn648"
        Me.DataGridViewTextBoxColumn648.Width = 150
        'DataGridViewTextBoxColumn649
        Me.DataGridViewTextBoxColumn649.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn649.Name = "DataGridViewTextBoxColumn649"
        Me.DataGridViewTextBoxColumn649.Width = 150
        'DataGridViewTextBoxColumn922
        Me.DataGridViewTextBoxColumn922.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn922.Name = "DataGridViewTextBoxColumn922"
        'DataGridViewTextBoxColumn923
        Me.DataGridViewTextBoxColumn923.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn923.Name = "DataGridViewTextBoxColumn923"
        'DataGridViewTextBoxColumn924
        Me.DataGridViewTextBoxColumn924.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn924.Name = "DataGridViewTextBoxColumn924"
        'DataGridViewTextBoxColumn925
        Me.DataGridViewTextBoxColumn925.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn925.Name = "DataGridViewTextBoxColumn925"
        'DataGridViewCheckBoxColumn192
        Me.DataGridViewCheckBoxColumn192.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn192.Name = "DataGridViewCheckBoxColumn192"
        'DataGridViewTextBoxColumn919
        Me.DataGridViewTextBoxColumn919.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn919.Name = "DataGridViewTextBoxColumn919"
        Me.DataGridViewTextBoxColumn919.Width = 150
        'DataGridViewTextBoxColumn920
        Me.DataGridViewTextBoxColumn920.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn920.Name = "DataGridViewTextBoxColumn920"
        Me.DataGridViewTextBoxColumn920.Width = 150
        'DataGridViewTextBoxColumn921
        Me.DataGridViewTextBoxColumn921.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn921.Name = "DataGridViewTextBoxColumn921"
        Me.DataGridViewTextBoxColumn921.Width = 50
        'DataGridViewTextBoxColumn926
        Me.DataGridViewTextBoxColumn926.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn926.Name = "DataGridViewTextBoxColumn926"
        Me.DataGridViewTextBoxColumn926.Width = 50
        'DataGridViewTextBoxColumn927
        Me.DataGridViewTextBoxColumn927.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn927.Name = "DataGridViewTextBoxColumn927"
        Me.DataGridViewTextBoxColumn927.Width = 50
        'DataGridViewCheckBoxColumn191
        Me.DataGridViewCheckBoxColumn191.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn191.Name = "DataGridViewCheckBoxColumn191"
        Me.DataGridViewCheckBoxColumn191.Width = 50
        'DataGridViewTextBoxColumn928
        Me.DataGridViewTextBoxColumn928.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn928.Name = "DataGridViewTextBoxColumn928"
        'DataGridViewTextBoxColumn954
        Me.DataGridViewTextBoxColumn954.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn954.Name = "DataGridViewTextBoxColumn954"
        'DataGridViewTextBoxColumn955
        Me.DataGridViewTextBoxColumn955.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn955.Name = "DataGridViewTextBoxColumn955"
        'DataGridViewTextBoxColumn956
        Me.DataGridViewTextBoxColumn956.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn956.Name = "DataGridViewTextBoxColumn956"
        'DataGridViewCheckBoxColumn193
        Me.DataGridViewCheckBoxColumn193.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn193.Name = "DataGridViewCheckBoxColumn193"
        'DataGridViewTextBoxColumn957
        Me.DataGridViewTextBoxColumn957.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn957.Name = "DataGridViewTextBoxColumn957"
        Me.DataGridViewTextBoxColumn957.Width = 150
        'DataGridViewTextBoxColumn958
        Me.DataGridViewTextBoxColumn958.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn958.Name = "DataGridViewTextBoxColumn958"
        Me.DataGridViewTextBoxColumn958.Width = 150
        'DataGridViewTextBoxColumn959
        Me.DataGridViewTextBoxColumn959.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn959.Name = "DataGridViewTextBoxColumn959"
        Me.DataGridViewTextBoxColumn959.Width = 50
        'DataGridViewTextBoxColumn960
        Me.DataGridViewTextBoxColumn960.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn960.Name = "DataGridViewTextBoxColumn960"
        Me.DataGridViewTextBoxColumn960.Width = 50
        'DataGridViewTextBoxColumn961
        Me.DataGridViewTextBoxColumn961.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn961.Name = "DataGridViewTextBoxColumn961"
        Me.DataGridViewTextBoxColumn961.Width = 50
        'DataGridViewCheckBoxColumn194
        Me.DataGridViewCheckBoxColumn194.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn194.Name = "DataGridViewCheckBoxColumn194"
        Me.DataGridViewCheckBoxColumn194.Width = 50
        'DataGridViewTextBoxColumn962
        Me.DataGridViewTextBoxColumn962.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn962.Name = "DataGridViewTextBoxColumn962"
        'DataGridViewTextBoxColumn963
        Me.DataGridViewTextBoxColumn963.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn963.Name = "DataGridViewTextBoxColumn963"
        'DataGridViewTextBoxColumn964
        Me.DataGridViewTextBoxColumn964.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn964.Name = "DataGridViewTextBoxColumn964"
        'DataGridViewTextBoxColumn965
        Me.DataGridViewTextBoxColumn965.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn965.Name = "DataGridViewTextBoxColumn965"
        'DataGridViewCheckBoxColumn195
        Me.DataGridViewCheckBoxColumn195.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn195.Name = "DataGridViewCheckBoxColumn195"
        'DataGridViewTextBoxColumn966
        Me.DataGridViewTextBoxColumn966.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn966.Name = "DataGridViewTextBoxColumn966"
        Me.DataGridViewTextBoxColumn966.Width = 150
        'DataGridViewTextBoxColumn967
        Me.DataGridViewTextBoxColumn967.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn967.Name = "DataGridViewTextBoxColumn967"
        Me.DataGridViewTextBoxColumn967.Width = 150
        'DataGridViewTextBoxColumn968
        Me.DataGridViewTextBoxColumn968.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn968.Name = "DataGridViewTextBoxColumn968"
        Me.DataGridViewTextBoxColumn968.Width = 50
        'DataGridViewTextBoxColumn969
        Me.DataGridViewTextBoxColumn969.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn969.Name = "DataGridViewTextBoxColumn969"
        Me.DataGridViewTextBoxColumn969.Width = 50
        'DataGridViewTextBoxColumn970
        Me.DataGridViewTextBoxColumn970.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn970.Name = "DataGridViewTextBoxColumn970"
        Me.DataGridViewTextBoxColumn970.Width = 50
        'DataGridViewCheckBoxColumn196
        Me.DataGridViewCheckBoxColumn196.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn196.Name = "DataGridViewCheckBoxColumn196"
        Me.DataGridViewCheckBoxColumn196.Width = 50
        'DataGridViewTextBoxColumn971
        Me.DataGridViewTextBoxColumn971.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn971.Name = "DataGridViewTextBoxColumn971"
        'DataGridViewTextBoxColumn972
        Me.DataGridViewTextBoxColumn972.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn972.Name = "DataGridViewTextBoxColumn972"
        'DataGridViewTextBoxColumn973
        Me.DataGridViewTextBoxColumn973.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn973.Name = "DataGridViewTextBoxColumn973"
        'DataGridViewTextBoxColumn974
        Me.DataGridViewTextBoxColumn974.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn974.Name = "DataGridViewTextBoxColumn974"
        'DataGridViewCheckBoxColumn197
        Me.DataGridViewCheckBoxColumn197.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn197.Name = "DataGridViewCheckBoxColumn197"
        'DataGridViewTextBoxColumn975
        Me.DataGridViewTextBoxColumn975.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn975.Name = "DataGridViewTextBoxColumn975"
        Me.DataGridViewTextBoxColumn975.Width = 150
        'DataGridViewTextBoxColumn976
        Me.DataGridViewTextBoxColumn976.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn976.Name = "DataGridViewTextBoxColumn976"
        Me.DataGridViewTextBoxColumn976.Width = 150
        'DataGridViewTextBoxColumn977
        Me.DataGridViewTextBoxColumn977.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn977.Name = "DataGridViewTextBoxColumn977"
        Me.DataGridViewTextBoxColumn977.Width = 50
        'DataGridViewTextBoxColumn978
        Me.DataGridViewTextBoxColumn978.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn978.Name = "DataGridViewTextBoxColumn978"
        Me.DataGridViewTextBoxColumn978.Width = 50
        'DataGridViewTextBoxColumn979
        Me.DataGridViewTextBoxColumn979.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn979.Name = "DataGridViewTextBoxColumn979"
        Me.DataGridViewTextBoxColumn979.Width = 50
        'DataGridViewCheckBoxColumn198
        Me.DataGridViewCheckBoxColumn198.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn198.Name = "DataGridViewCheckBoxColumn198"
        Me.DataGridViewCheckBoxColumn198.Width = 50
        'DataGridViewTextBoxColumn980
        Me.DataGridViewTextBoxColumn980.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn980.Name = "DataGridViewTextBoxColumn980"
        'DataGridViewTextBoxColumn981
        Me.DataGridViewTextBoxColumn981.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn981.Name = "DataGridViewTextBoxColumn981"
        'DataGridViewTextBoxColumn982
        Me.DataGridViewTextBoxColumn982.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn982.Name = "DataGridViewTextBoxColumn982"
        'DataGridViewTextBoxColumn983
        Me.DataGridViewTextBoxColumn983.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn983.Name = "DataGridViewTextBoxColumn983"
        'DataGridViewCheckBoxColumn199
        Me.DataGridViewCheckBoxColumn199.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn199.Name = "DataGridViewCheckBoxColumn199"
        'DataGridViewTextBoxColumn984
        Me.DataGridViewTextBoxColumn984.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn984.Name = "DataGridViewTextBoxColumn984"
        Me.DataGridViewTextBoxColumn984.Width = 150
        'DataGridViewTextBoxColumn985
        Me.DataGridViewTextBoxColumn985.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn985.Name = "DataGridViewTextBoxColumn985"
        Me.DataGridViewTextBoxColumn985.Width = 150
        'DataGridViewTextBoxColumn986
        Me.DataGridViewTextBoxColumn986.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn986.Name = "DataGridViewTextBoxColumn986"
        Me.DataGridViewTextBoxColumn986.Width = 50
        'DataGridViewTextBoxColumn987
        Me.DataGridViewTextBoxColumn987.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn987.Name = "DataGridViewTextBoxColumn987"
        Me.DataGridViewTextBoxColumn987.Width = 50
        'DataGridViewTextBoxColumn988
        Me.DataGridViewTextBoxColumn988.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn988.Name = "DataGridViewTextBoxColumn988"
        Me.DataGridViewTextBoxColumn988.Width = 50
        'DataGridViewCheckBoxColumn200
        Me.DataGridViewCheckBoxColumn200.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn200.Name = "DataGridViewCheckBoxColumn200"
        Me.DataGridViewCheckBoxColumn200.Width = 50
        'DataGridViewTextBoxColumn989
        Me.DataGridViewTextBoxColumn989.HeaderText = "ComputerName"

    End Sub

End Class
