Partial Class FormServer
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        '
        'DataGridViewTextBoxColumn1813
        '
        Me.DataGridViewTextBoxColumn1813.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1813.Name = "DataGridViewTextBoxColumn1813"
        '
        'DataGridViewTextBoxColumn1814
        '
        Me.DataGridViewTextBoxColumn1814.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1814.Name = "DataGridViewTextBoxColumn1814"
        '
        'DataGridViewTextBoxColumn1815
        '
        Me.DataGridViewTextBoxColumn1815.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1815.Name = "DataGridViewTextBoxColumn1815"
        '
        'DataGridViewCheckBoxColumn383
        '
        Me.DataGridViewCheckBoxColumn383.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn383.Name = "DataGridViewCheckBoxColumn383"
        '
        'DataGridViewTextBoxColumn1816
        '
        Me.DataGridViewTextBoxColumn1816.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1816.Name = "DataGridViewTextBoxColumn1816"
        Me.DataGridViewTextBoxColumn1816.Width = 150
        '
        'DataGridViewTextBoxColumn1817
        '
        Me.DataGridViewTextBoxColumn1817.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1817.Name = "DataGridViewTextBoxColumn1817"
        Me.DataGridViewTextBoxColumn1817.Width = 150
        '
        'DataGridViewTextBoxColumn1818
        '
        Me.DataGridViewTextBoxColumn1818.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1818.Name = "DataGridViewTextBoxColumn1818"
        Me.DataGridViewTextBoxColumn1818.Width = 50
        '
        'DataGridViewTextBoxColumn1819
        '
        Me.DataGridViewTextBoxColumn1819.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1819.Name = "DataGridViewTextBoxColumn1819"
        Me.DataGridViewTextBoxColumn1819.Width = 50
        '
        'DataGridViewTextBoxColumn1820
        '
        Me.DataGridViewTextBoxColumn1820.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1820.Name = "DataGridViewTextBoxColumn1820"
        Me.DataGridViewTextBoxColumn1820.Width = 50
        '
        'DataGridViewCheckBoxColumn384
        '
        Me.DataGridViewCheckBoxColumn384.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn384.Name = "DataGridViewCheckBoxColumn384"
        Me.DataGridViewCheckBoxColumn384.Width = 50
        '
        'DataGridViewTextBoxColumn1821
        '
        Me.DataGridViewTextBoxColumn1821.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1821.Name = "DataGridViewTextBoxColumn1821"
        '
        'DataGridViewTextBoxColumn1822
        '
        Me.DataGridViewTextBoxColumn1822.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1822.Name = "DataGridViewTextBoxColumn1822"
        '
        'DataGridViewTextBoxColumn1823
        '
        Me.DataGridViewTextBoxColumn1823.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1823.Name = "DataGridViewTextBoxColumn1823"
        '
        'DataGridViewTextBoxColumn1824
        '
        Me.DataGridViewTextBoxColumn1824.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1824.Name = "DataGridViewTextBoxColumn1824"
        '
        'DataGridViewCheckBoxColumn385
        '
        Me.DataGridViewCheckBoxColumn385.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn385.Name = "DataGridViewCheckBoxColumn385"
        '
        'DataGridViewTextBoxColumn1825
        '
        Me.DataGridViewTextBoxColumn1825.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1825.Name = "DataGridViewTextBoxColumn1825"
        Me.DataGridViewTextBoxColumn1825.Width = 150
        '
        'DataGridViewTextBoxColumn1826
        '
        Me.DataGridViewTextBoxColumn1826.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1826.Name = "DataGridViewTextBoxColumn1826"
        Me.DataGridViewTextBoxColumn1826.Width = 150
        '
        'DataGridViewTextBoxColumn1827
        '
        Me.DataGridViewTextBoxColumn1827.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1827.Name = "DataGridViewTextBoxColumn1827"
        Me.DataGridViewTextBoxColumn1827.Width = 50
        '
        'DataGridViewTextBoxColumn1828
        '
        Me.DataGridViewTextBoxColumn1828.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1828.Name = "DataGridViewTextBoxColumn1828"
        Me.DataGridViewTextBoxColumn1828.Width = 50
        '
        'DataGridViewTextBoxColumn1829
        '
        Me.DataGridViewTextBoxColumn1829.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1829.Name = "DataGridViewTextBoxColumn1829"
        Me.DataGridViewTextBoxColumn1829.Width = 50
        '
        'DataGridViewCheckBoxColumn386
        '
        Me.DataGridViewCheckBoxColumn386.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn386.Name = "DataGridViewCheckBoxColumn386"
        Me.DataGridViewCheckBoxColumn386.Width = 50
        '
        'DataGridViewTextBoxColumn1830
        '
        Me.DataGridViewTextBoxColumn1830.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1830.Name = "DataGridViewTextBoxColumn1830"
        '
        'DataGridViewTextBoxColumn1831
        '
        Me.DataGridViewTextBoxColumn1831.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1831.Name = "DataGridViewTextBoxColumn1831"
        '
        'DataGridViewTextBoxColumn1832
        '
        Me.DataGridViewTextBoxColumn1832.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1832.Name = "DataGridViewTextBoxColumn1832"
        '
        'DataGridViewTextBoxColumn1833
        '
        Me.DataGridViewTextBoxColumn1833.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1833.Name = "DataGridViewTextBoxColumn1833"
        '
        'DataGridViewCheckBoxColumn387
        '
        Me.DataGridViewCheckBoxColumn387.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn387.Name = "DataGridViewCheckBoxColumn387"
        '
        'DataGridViewTextBoxColumn1834
        '
        Me.DataGridViewTextBoxColumn1834.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1834.Name = "DataGridViewTextBoxColumn1834"
        Me.DataGridViewTextBoxColumn1834.Width = 150
        '
        'DataGridViewTextBoxColumn1835
        '
        Me.DataGridViewTextBoxColumn1835.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1835.Name = "DataGridViewTextBoxColumn1835"
        Me.DataGridViewTextBoxColumn1835.Width = 150
        '
        'DataGridViewTextBoxColumn1836
        '
        Me.DataGridViewTextBoxColumn1836.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1836.Name = "DataGridViewTextBoxColumn1836"
        Me.DataGridViewTextBoxColumn1836.Width = 50
        '
        'DataGridViewTextBoxColumn1837
        '
        Me.DataGridViewTextBoxColumn1837.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1837.Name = "DataGridViewTextBoxColumn1837"
        Me.DataGridViewTextBoxColumn1837.Width = 50
        '
        'DataGridViewTextBoxColumn1838
        '
        Me.DataGridViewTextBoxColumn1838.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1838.Name = "DataGridViewTextBoxColumn1838"
        Me.DataGridViewTextBoxColumn1838.Width = 50
        '
        'DataGridViewCheckBoxColumn388
        '
        Me.DataGridViewCheckBoxColumn388.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn388.Name = "DataGridViewCheckBoxColumn388"
        Me.DataGridViewCheckBoxColumn388.Width = 50
        '
        'DataGridViewTextBoxColumn1839
        '
        Me.DataGridViewTextBoxColumn1839.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1839.Name = "DataGridViewTextBoxColumn1839"
        '
        'DataGridViewTextBoxColumn1840
        '
        Me.DataGridViewTextBoxColumn1840.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1840.Name = "DataGridViewTextBoxColumn1840"
        '
        'DataGridViewTextBoxColumn1841
        '
        Me.DataGridViewTextBoxColumn1841.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1841.Name = "DataGridViewTextBoxColumn1841"
        '
        'DataGridViewTextBoxColumn1842
        '
        Me.DataGridViewTextBoxColumn1842.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1842.Name = "DataGridViewTextBoxColumn1842"
        '
        'DataGridViewCheckBoxColumn389
        '
        Me.DataGridViewCheckBoxColumn389.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn389.Name = "DataGridViewCheckBoxColumn389"
        '
        'DataGridViewTextBoxColumn1843
        '
        Me.DataGridViewTextBoxColumn1843.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1843.Name = "DataGridViewTextBoxColumn1843"
        Me.DataGridViewTextBoxColumn1843.Width = 150
        '
        'DataGridViewTextBoxColumn1844
        '
        Me.DataGridViewTextBoxColumn1844.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1844.Name = "DataGridViewTextBoxColumn1844"
        Me.DataGridViewTextBoxColumn1844.Width = 150
        '
        'DataGridViewTextBoxColumn1845
        '
        Me.DataGridViewTextBoxColumn1845.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1845.Name = "DataGridViewTextBoxColumn1845"
        Me.DataGridViewTextBoxColumn1845.Width = 50
        '
        'DataGridViewTextBoxColumn1846
        '
        Me.DataGridViewTextBoxColumn1846.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1846.Name = "DataGridViewTextBoxColumn1846"
        Me.DataGridViewTextBoxColumn1846.Width = 50
        '
        'DataGridViewTextBoxColumn1847
        '
        Me.DataGridViewTextBoxColumn1847.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1847.Name = "DataGridViewTextBoxColumn1847"
        Me.DataGridViewTextBoxColumn1847.Width = 50
        '
        'DataGridViewCheckBoxColumn390
        '
        Me.DataGridViewCheckBoxColumn390.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn390.Name = "DataGridViewCheckBoxColumn390"
        Me.DataGridViewCheckBoxColumn390.Width = 50
        '
        'DataGridViewTextBoxColumn1848
        '
        Me.DataGridViewTextBoxColumn1848.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1848.Name = "DataGridViewTextBoxColumn1848"
        '
        'DataGridViewTextBoxColumn1849
        '
        Me.DataGridViewTextBoxColumn1849.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1849.Name = "DataGridViewTextBoxColumn1849"
        '
        'DataGridViewTextBoxColumn1850
        '
        Me.DataGridViewTextBoxColumn1850.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1850.Name = "DataGridViewTextBoxColumn1850"
        '
        'DataGridViewTextBoxColumn1851
        '
        Me.DataGridViewTextBoxColumn1851.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1851.Name = "DataGridViewTextBoxColumn1851"
        '
        'DataGridViewCheckBoxColumn391
        '
        Me.DataGridViewCheckBoxColumn391.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn391.Name = "DataGridViewCheckBoxColumn391"
        '
        'DataGridViewTextBoxColumn1852
        '
        Me.DataGridViewTextBoxColumn1852.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1852.Name = "DataGridViewTextBoxColumn1852"
        Me.DataGridViewTextBoxColumn1852.Width = 150
        '
        'DataGridViewTextBoxColumn1853
        '
        Me.DataGridViewTextBoxColumn1853.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1853.Name = "DataGridViewTextBoxColumn1853"
        Me.DataGridViewTextBoxColumn1853.Width = 150
        '
        'DataGridViewTextBoxColumn1854
        '
        Me.DataGridViewTextBoxColumn1854.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1854.Name = "DataGridViewTextBoxColumn1854"
        Me.DataGridViewTextBoxColumn1854.Width = 50
        '
        'DataGridViewTextBoxColumn1855
        '
        Me.DataGridViewTextBoxColumn1855.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1855.Name = "DataGridViewTextBoxColumn1855"
        Me.DataGridViewTextBoxColumn1855.Width = 50
        '
        'DataGridViewTextBoxColumn1856
        '
        Me.DataGridViewTextBoxColumn1856.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1856.Name = "DataGridViewTextBoxColumn1856"
        Me.DataGridViewTextBoxColumn1856.Width = 50
        '
        'DataGridViewCheckBoxColumn392
        '
        Me.DataGridViewCheckBoxColumn392.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn392.Name = "DataGridViewCheckBoxColumn392"
        Me.DataGridViewCheckBoxColumn392.Width = 50
        '
        'DataGridViewTextBoxColumn1857
        '
        Me.DataGridViewTextBoxColumn1857.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1857.Name = "DataGridViewTextBoxColumn1857"
        '
        'DataGridViewTextBoxColumn1858
        '
        Me.DataGridViewTextBoxColumn1858.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1858.Name = "DataGridViewTextBoxColumn1858"
        '
        'DataGridViewTextBoxColumn1859
        '
        Me.DataGridViewTextBoxColumn1859.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1859.Name = "DataGridViewTextBoxColumn1859"
        '
        'DataGridViewTextBoxColumn1860
        '
        Me.DataGridViewTextBoxColumn1860.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1860.Name = "DataGridViewTextBoxColumn1860"
        '
        'DataGridViewCheckBoxColumn393
        '
        Me.DataGridViewCheckBoxColumn393.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn393.Name = "DataGridViewCheckBoxColumn393"
        '
        'DataGridViewTextBoxColumn1861
        '
        Me.DataGridViewTextBoxColumn1861.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1861.Name = "DataGridViewTextBoxColumn1861"
        Me.DataGridViewTextBoxColumn1861.Width = 150
        '
        'DataGridViewTextBoxColumn1862
        '
        Me.DataGridViewTextBoxColumn1862.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1862.Name = "DataGridViewTextBoxColumn1862"
        Me.DataGridViewTextBoxColumn1862.Width = 150
        '
        'DataGridViewTextBoxColumn1863
        '
        Me.DataGridViewTextBoxColumn1863.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1863.Name = "DataGridViewTextBoxColumn1863"
        Me.DataGridViewTextBoxColumn1863.Width = 50
        '
        'DataGridViewTextBoxColumn1864
        '
        Me.DataGridViewTextBoxColumn1864.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1864.Name = "DataGridViewTextBoxColumn1864"
        Me.DataGridViewTextBoxColumn1864.Width = 50
        '
        'DataGridViewTextBoxColumn1865
        '
        Me.DataGridViewTextBoxColumn1865.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1865.Name = "DataGridViewTextBoxColumn1865"
        Me.DataGridViewTextBoxColumn1865.Width = 50
        '
        'DataGridViewCheckBoxColumn394
        '
        Me.DataGridViewCheckBoxColumn394.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn394.Name = "DataGridViewCheckBoxColumn394"
        Me.DataGridViewCheckBoxColumn394.Width = 50
        '
        'DataGridViewTextBoxColumn1866
        '
        Me.DataGridViewTextBoxColumn1866.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1866.Name = "DataGridViewTextBoxColumn1866"
        '
        'DataGridViewTextBoxColumn1867
        '
        Me.DataGridViewTextBoxColumn1867.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1867.Name = "DataGridViewTextBoxColumn1867"
        '
        'DataGridViewTextBoxColumn1868
        '
        Me.DataGridViewTextBoxColumn1868.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1868.Name = "DataGridViewTextBoxColumn1868"
        '
        'DataGridViewTextBoxColumn1869
        '
        Me.DataGridViewTextBoxColumn1869.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1869.Name = "DataGridViewTextBoxColumn1869"
        '
        'DataGridViewCheckBoxColumn395
        '
        Me.DataGridViewCheckBoxColumn395.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn395.Name = "DataGridViewCheckBoxColumn395"
        '
        'DataGridViewTextBoxColumn1870
        '
        Me.DataGridViewTextBoxColumn1870.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1870.Name = "DataGridViewTextBoxColumn1870"
        Me.DataGridViewTextBoxColumn1870.Width = 150
        '
        'DataGridViewTextBoxColumn1871
        '
        Me.DataGridViewTextBoxColumn1871.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1871.Name = "DataGridViewTextBoxColumn1871"
        Me.DataGridViewTextBoxColumn1871.Width = 150
        '
        'DataGridViewTextBoxColumn1872
        '
        Me.DataGridViewTextBoxColumn1872.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1872.Name = "DataGridViewTextBoxColumn1872"
        Me.DataGridViewTextBoxColumn1872.Width = 50
        '
        'DataGridViewTextBoxColumn1873
        '
        Me.DataGridViewTextBoxColumn1873.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1873.Name = "DataGridViewTextBoxColumn1873"
        Me.DataGridViewTextBoxColumn1873.Width = 50
        '
        'DataGridViewTextBoxColumn1874
        '
        Me.DataGridViewTextBoxColumn1874.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1874.Name = "DataGridViewTextBoxColumn1874"
        Me.DataGridViewTextBoxColumn1874.Width = 50
        '
        'DataGridViewCheckBoxColumn396
        '
        Me.DataGridViewCheckBoxColumn396.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn396.Name = "DataGridViewCheckBoxColumn396"
        Me.DataGridViewCheckBoxColumn396.Width = 50
        '
        'DataGridViewTextBoxColumn1875
        '
        Me.DataGridViewTextBoxColumn1875.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1875.Name = "DataGridViewTextBoxColumn1875"
        '
        'DataGridViewTextBoxColumn1876
        '
        Me.DataGridViewTextBoxColumn1876.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1876.Name = "DataGridViewTextBoxColumn1876"
        '
        'DataGridViewTextBoxColumn1877
        '
        Me.DataGridViewTextBoxColumn1877.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1877.Name = "DataGridViewTextBoxColumn1877"
        '
        'DataGridViewTextBoxColumn1878
        '
        Me.DataGridViewTextBoxColumn1878.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1878.Name = "DataGridViewTextBoxColumn1878"
        '
        'DataGridViewCheckBoxColumn397
        '
        Me.DataGridViewCheckBoxColumn397.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn397.Name = "DataGridViewCheckBoxColumn397"
        '
        'DataGridViewTextBoxColumn1879
        '
        Me.DataGridViewTextBoxColumn1879.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1879.Name = "DataGridViewTextBoxColumn1879"
        Me.DataGridViewTextBoxColumn1879.Width = 150
        '
        'DataGridViewTextBoxColumn1880
        '
        Me.DataGridViewTextBoxColumn1880.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1880.Name = "DataGridViewTextBoxColumn1880"
        Me.DataGridViewTextBoxColumn1880.Width = 150
        '
        'DataGridViewTextBoxColumn1881
        '
        Me.DataGridViewTextBoxColumn1881.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1881.Name = "DataGridViewTextBoxColumn1881"
        Me.DataGridViewTextBoxColumn1881.Width = 50
        '
        'DataGridViewTextBoxColumn1882
        '
        Me.DataGridViewTextBoxColumn1882.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1882.Name = "DataGridViewTextBoxColumn1882"
        Me.DataGridViewTextBoxColumn1882.Width = 50
        '
        'DataGridViewTextBoxColumn1883
        '
        Me.DataGridViewTextBoxColumn1883.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1883.Name = "DataGridViewTextBoxColumn1883"
        Me.DataGridViewTextBoxColumn1883.Width = 50
        '
        'DataGridViewCheckBoxColumn398
        '
        Me.DataGridViewCheckBoxColumn398.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn398.Name = "DataGridViewCheckBoxColumn398"
        Me.DataGridViewCheckBoxColumn398.Width = 50
        '
        'DataGridViewTextBoxColumn1884
        '
        Me.DataGridViewTextBoxColumn1884.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1884.Name = "DataGridViewTextBoxColumn1884"
        '
        'DataGridViewTextBoxColumn1885
        '
        Me.DataGridViewTextBoxColumn1885.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1885.Name = "DataGridViewTextBoxColumn1885"
        '
        'DataGridViewTextBoxColumn1886
        '
        Me.DataGridViewTextBoxColumn1886.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1886.Name = "DataGridViewTextBoxColumn1886"
        '
        'DataGridViewTextBoxColumn1887
        '
        Me.DataGridViewTextBoxColumn1887.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1887.Name = "DataGridViewTextBoxColumn1887"
        '
        'DataGridViewCheckBoxColumn399
        '
        Me.DataGridViewCheckBoxColumn399.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn399.Name = "DataGridViewCheckBoxColumn399"
        '
        'DataGridViewTextBoxColumn1282
        '
        Me.DataGridViewTextBoxColumn1282.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1282.Name = "DataGridViewTextBoxColumn1282"
        '
        'DataGridViewTextBoxColumn1283
        '
        Me.DataGridViewTextBoxColumn1283.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn1283.Name = "DataGridViewTextBoxColumn1283"
        '
        'DataGridViewTextBoxColumn1284
        '
        Me.DataGridViewTextBoxColumn1284.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn1284.Name = "DataGridViewTextBoxColumn1284"
        '
        'DataGridViewTextBoxColumn1285
        '
        Me.DataGridViewTextBoxColumn1285.HeaderText = "SystemType"
        Me.DataGridViewTextBoxColumn1285.Name = "DataGridViewTextBoxColumn1285"
        '
        'DataGridViewTextBoxColumn1286
        '
        Me.DataGridViewTextBoxColumn1286.HeaderText = "PhisycalMemory"
        Me.DataGridViewTextBoxColumn1286.Name = "DataGridViewTextBoxColumn1286"
        '
        'DataGridViewTextBoxColumn1287
        '
        Me.DataGridViewTextBoxColumn1287.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1287.Name = "DataGridViewTextBoxColumn1287"
        '
        'DataGridViewCheckBoxColumn266
        '
        Me.DataGridViewCheckBoxColumn266.HeaderText = "MassiveApprovedSoftware"
        Me.DataGridViewCheckBoxColumn266.Name = "DataGridViewCheckBoxColumn266"
        '
        'DataGridViewTextBoxColumn1288
        '
        Me.DataGridViewTextBoxColumn1288.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn1288.Name = "DataGridViewTextBoxColumn1288"
        '
        'DataGridViewTextBoxColumn1289
        '
        Me.DataGridViewTextBoxColumn1289.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1289.Name = "DataGridViewTextBoxColumn1289"
        '
        'DataGridViewTextBoxColumn1290
        '
        Me.DataGridViewTextBoxColumn1290.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1290.Name = "DataGridViewTextBoxColumn1290"
        '
        'DataGridViewTextBoxColumn1291
        '
        Me.DataGridViewTextBoxColumn1291.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1291.Name = "DataGridViewTextBoxColumn1291"
        '
        'DataGridViewCheckBoxColumn267
        '
        Me.DataGridViewCheckBoxColumn267.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn267.Name = "DataGridViewCheckBoxColumn267"
        '
        'DataGridViewTextBoxColumn1292
        '
        Me.DataGridViewTextBoxColumn1292.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1292.Name = "DataGridViewTextBoxColumn1292"
        '
        'DataGridViewTextBoxColumn1293
        '
        Me.DataGridViewTextBoxColumn1293.HeaderText = "User"
        Me.DataGridViewTextBoxColumn1293.Name = "DataGridViewTextBoxColumn1293"
        '
        'DataGridViewTextBoxColumn1294
        '
        Me.DataGridViewTextBoxColumn1294.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn1294.Name = "DataGridViewTextBoxColumn1294"
        '
        'DataGridViewTextBoxColumn1295
        '
        Me.DataGridViewTextBoxColumn1295.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn1295.Name = "DataGridViewTextBoxColumn1295"
        '
        'DataGridViewCheckBoxColumn268
        '
        Me.DataGridViewCheckBoxColumn268.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn268.Name = "DataGridViewCheckBoxColumn268"
        '
        'DataGridViewTextBoxColumn1306
        '
        Me.DataGridViewTextBoxColumn1306.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn1306.Name = "DataGridViewTextBoxColumn1306"
        Me.DataGridViewTextBoxColumn1306.Width = 250
        '
        'DataGridViewTextBoxColumn1307
        '
        Me.DataGridViewTextBoxColumn1307.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1307.Name = "DataGridViewTextBoxColumn1307"
        Me.DataGridViewTextBoxColumn1307.Width = 150
        '
        'DataGridViewTextBoxColumn1308
        '
        Me.DataGridViewTextBoxColumn1308.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1308.Name = "DataGridViewTextBoxColumn1308"
        Me.DataGridViewTextBoxColumn1308.Width = 150
        '
        'DataGridViewTextBoxColumn1309
        '
        Me.DataGridViewTextBoxColumn1309.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1309.Name = "DataGridViewTextBoxColumn1309"
        Me.DataGridViewTextBoxColumn1309.Width = 50
        '
        'DataGridViewTextBoxColumn1310
        '
        Me.DataGridViewTextBoxColumn1310.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1310.Name = "DataGridViewTextBoxColumn1310"
        Me.DataGridViewTextBoxColumn1310.Width = 50
        '
        'DataGridViewTextBoxColumn1311
        '
        Me.DataGridViewTextBoxColumn1311.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1311.Name = "DataGridViewTextBoxColumn1311"
        Me.DataGridViewTextBoxColumn1311.Width = 50
        '
        'DataGridViewCheckBoxColumn271
        '
        Me.DataGridViewCheckBoxColumn271.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn271.Name = "DataGridViewCheckBoxColumn271"
        Me.DataGridViewCheckBoxColumn271.Width = 50
        '
        'DataGridViewTextBoxColumn1312
        '
        Me.DataGridViewTextBoxColumn1312.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1312.Name = "DataGridViewTextBoxColumn1312"
        '
        'DataGridViewTextBoxColumn1313
        '
        Me.DataGridViewTextBoxColumn1313.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1313.Name = "DataGridViewTextBoxColumn1313"
        '
        'DataGridViewTextBoxColumn1314
        '
        Me.DataGridViewTextBoxColumn1314.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1314.Name = "DataGridViewTextBoxColumn1314"
        '
        'DataGridViewTextBoxColumn1888
        '
        Me.DataGridViewTextBoxColumn1888.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1888.Name = "DataGridViewTextBoxColumn1888"
        '
        'DataGridViewCheckBoxColumn272
        '
        Me.DataGridViewCheckBoxColumn272.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn272.Name = "DataGridViewCheckBoxColumn272"
        '
        'DataGridViewTextBoxColumn1913
        '
        Me.DataGridViewTextBoxColumn1913.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn1913.Name = "DataGridViewTextBoxColumn1913"
        Me.DataGridViewTextBoxColumn1913.Width = 250
        '
        'DataGridViewTextBoxColumn1914
        '
        Me.DataGridViewTextBoxColumn1914.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1914.Name = "DataGridViewTextBoxColumn1914"
        Me.DataGridViewTextBoxColumn1914.Width = 150
        '
        'DataGridViewTextBoxColumn1915
        '
        Me.DataGridViewTextBoxColumn1915.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1915.Name = "DataGridViewTextBoxColumn1915"
        Me.DataGridViewTextBoxColumn1915.Width = 150
        '
        'DataGridViewTextBoxColumn1916
        '
        Me.DataGridViewTextBoxColumn1916.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1916.Name = "DataGridViewTextBoxColumn1916"
        Me.DataGridViewTextBoxColumn1916.Width = 50
        '
        'DataGridViewTextBoxColumn1917
        '
        Me.DataGridViewTextBoxColumn1917.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1917.Name = "DataGridViewTextBoxColumn1917"
        Me.DataGridViewTextBoxColumn1917.Width = 50
        '
        'DataGridViewTextBoxColumn1918
        '
        Me.DataGridViewTextBoxColumn1918.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1918.Name = "DataGridViewTextBoxColumn1918"
        Me.DataGridViewTextBoxColumn1918.Width = 50
        '
        'DataGridViewCheckBoxColumn405
        '
        Me.DataGridViewCheckBoxColumn405.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn405.Name = "DataGridViewCheckBoxColumn405"
        Me.DataGridViewCheckBoxColumn405.Width = 50
        '
        'DataGridViewTextBoxColumn1919
        '
        Me.DataGridViewTextBoxColumn1919.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1919.Name = "DataGridViewTextBoxColumn1919"
        '
        'DataGridViewTextBoxColumn1920
        '
        Me.DataGridViewTextBoxColumn1920.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1920.Name = "DataGridViewTextBoxColumn1920"
        '
        'DataGridViewTextBoxColumn1921
        '
        Me.DataGridViewTextBoxColumn1921.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1921.Name = "DataGridViewTextBoxColumn1921"
        '
        'DataGridViewTextBoxColumn1922
        '
        Me.DataGridViewTextBoxColumn1922.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1922.Name = "DataGridViewTextBoxColumn1922"
        '
        'DataGridViewCheckBoxColumn406
        '
        Me.DataGridViewCheckBoxColumn406.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn406.Name = "DataGridViewCheckBoxColumn406"
        '
        'DataGridViewTextBoxColumn1923
        '
        Me.DataGridViewTextBoxColumn1923.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn1923.Name = "DataGridViewTextBoxColumn1923"
        Me.DataGridViewTextBoxColumn1923.Width = 250
        '
        'DataGridViewTextBoxColumn1924
        '
        Me.DataGridViewTextBoxColumn1924.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1924.Name = "DataGridViewTextBoxColumn1924"
        Me.DataGridViewTextBoxColumn1924.Width = 150
        '
        'DataGridViewTextBoxColumn1925
        '
        Me.DataGridViewTextBoxColumn1925.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1925.Name = "DataGridViewTextBoxColumn1925"
        Me.DataGridViewTextBoxColumn1925.Width = 150
        '
        'DataGridViewTextBoxColumn1926
        '
        Me.DataGridViewTextBoxColumn1926.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1926.Name = "DataGridViewTextBoxColumn1926"
        Me.DataGridViewTextBoxColumn1926.Width = 50
        '
        'DataGridViewTextBoxColumn1927
        '
        Me.DataGridViewTextBoxColumn1927.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1927.Name = "DataGridViewTextBoxColumn1927"
        Me.DataGridViewTextBoxColumn1927.Width = 50
        '
        'DataGridViewTextBoxColumn1928
        '
        Me.DataGridViewTextBoxColumn1928.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1928.Name = "DataGridViewTextBoxColumn1928"
        Me.DataGridViewTextBoxColumn1928.Width = 50
        '
        'DataGridViewCheckBoxColumn407
        '
        Me.DataGridViewCheckBoxColumn407.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn407.Name = "DataGridViewCheckBoxColumn407"
        Me.DataGridViewCheckBoxColumn407.Width = 50
        '
        'DataGridViewTextBoxColumn1929
        '
        Me.DataGridViewTextBoxColumn1929.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1929.Name = "DataGridViewTextBoxColumn1929"
        '
        'DataGridViewTextBoxColumn1930
        '
        Me.DataGridViewTextBoxColumn1930.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1930.Name = "DataGridViewTextBoxColumn1930"
        '
        'DataGridViewTextBoxColumn1931
        '
        Me.DataGridViewTextBoxColumn1931.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1931.Name = "DataGridViewTextBoxColumn1931"
        '
        'DataGridViewTextBoxColumn1932
        '
        Me.DataGridViewTextBoxColumn1932.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1932.Name = "DataGridViewTextBoxColumn1932"
        '
        'DataGridViewCheckBoxColumn408
        '
        Me.DataGridViewCheckBoxColumn408.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn408.Name = "DataGridViewCheckBoxColumn408"
        '
        'DataGridViewTextBoxColumn1933
        '
        Me.DataGridViewTextBoxColumn1933.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn1933.Name = "DataGridViewTextBoxColumn1933"
        Me.DataGridViewTextBoxColumn1933.Width = 250
        '
        'DataGridViewTextBoxColumn1934
        '
        Me.DataGridViewTextBoxColumn1934.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1934.Name = "DataGridViewTextBoxColumn1934"
        Me.DataGridViewTextBoxColumn1934.Width = 150
        '
        'DataGridViewTextBoxColumn1935
        '
        Me.DataGridViewTextBoxColumn1935.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1935.Name = "DataGridViewTextBoxColumn1935"
        Me.DataGridViewTextBoxColumn1935.Width = 150
        '
        'DataGridViewTextBoxColumn1936
        '
        Me.DataGridViewTextBoxColumn1936.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1936.Name = "DataGridViewTextBoxColumn1936"
        Me.DataGridViewTextBoxColumn1936.Width = 50
        '
        'DataGridViewTextBoxColumn1937
        '
        Me.DataGridViewTextBoxColumn1937.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1937.Name = "DataGridViewTextBoxColumn1937"
        Me.DataGridViewTextBoxColumn1937.Width = 50
        '
        'DataGridViewTextBoxColumn1938
        '
        Me.DataGridViewTextBoxColumn1938.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1938.Name = "DataGridViewTextBoxColumn1938"
        Me.DataGridViewTextBoxColumn1938.Width = 50
        '
        'DataGridViewCheckBoxColumn409
        '
        Me.DataGridViewCheckBoxColumn409.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn409.Name = "DataGridViewCheckBoxColumn409"
        Me.DataGridViewCheckBoxColumn409.Width = 50
        '
        'DataGridViewTextBoxColumn1939
        '
        Me.DataGridViewTextBoxColumn1939.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1939.Name = "DataGridViewTextBoxColumn1939"
        '
        'DataGridViewTextBoxColumn1940
        '
        Me.DataGridViewTextBoxColumn1940.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1940.Name = "DataGridViewTextBoxColumn1940"
        '
        'DataGridViewTextBoxColumn1941
        '
        Me.DataGridViewTextBoxColumn1941.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1941.Name = "DataGridViewTextBoxColumn1941"
        '
        'DataGridViewTextBoxColumn1942
        '
        Me.DataGridViewTextBoxColumn1942.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1942.Name = "DataGridViewTextBoxColumn1942"
        '
        'DataGridViewCheckBoxColumn410
        '
        Me.DataGridViewCheckBoxColumn410.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn410.Name = "DataGridViewCheckBoxColumn410"
        '
        'DataGridViewTextBoxColumn1943
        '
        Me.DataGridViewTextBoxColumn1943.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn1943.Name = "DataGridViewTextBoxColumn1943"
        Me.DataGridViewTextBoxColumn1943.Width = 250
        '
        'DataGridViewTextBoxColumn1944
        '
        Me.DataGridViewTextBoxColumn1944.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1944.Name = "DataGridViewTextBoxColumn1944"
        Me.DataGridViewTextBoxColumn1944.Width = 150
        '
        'DataGridViewTextBoxColumn1945
        '
        Me.DataGridViewTextBoxColumn1945.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1945.Name = "DataGridViewTextBoxColumn1945"
        Me.DataGridViewTextBoxColumn1945.Width = 150
        '
        'DataGridViewTextBoxColumn1946
        '
        Me.DataGridViewTextBoxColumn1946.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1946.Name = "DataGridViewTextBoxColumn1946"
        Me.DataGridViewTextBoxColumn1946.Width = 50
        '
        'DataGridViewTextBoxColumn1947
        '
        Me.DataGridViewTextBoxColumn1947.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1947.Name = "DataGridViewTextBoxColumn1947"
        Me.DataGridViewTextBoxColumn1947.Width = 50
        '
        'DataGridViewTextBoxColumn1948
        '
        Me.DataGridViewTextBoxColumn1948.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1948.Name = "DataGridViewTextBoxColumn1948"
        Me.DataGridViewTextBoxColumn1948.Width = 50
        '
        'DataGridViewCheckBoxColumn411
        '
        Me.DataGridViewCheckBoxColumn411.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn411.Name = "DataGridViewCheckBoxColumn411"
        Me.DataGridViewCheckBoxColumn411.Width = 50
        '
        'DataGridViewTextBoxColumn1949
        '
        Me.DataGridViewTextBoxColumn1949.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1949.Name = "DataGridViewTextBoxColumn1949"
        '
        'DataGridViewTextBoxColumn1950
        '
        Me.DataGridViewTextBoxColumn1950.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1950.Name = "DataGridViewTextBoxColumn1950"
        '
        'DataGridViewTextBoxColumn1951
        '
        Me.DataGridViewTextBoxColumn1951.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1951.Name = "DataGridViewTextBoxColumn1951"
        '
        'DataGridViewTextBoxColumn1952
        '
        Me.DataGridViewTextBoxColumn1952.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1952.Name = "DataGridViewTextBoxColumn1952"
        '
        'DataGridViewCheckBoxColumn412
        '
        Me.DataGridViewCheckBoxColumn412.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn412.Name = "DataGridViewCheckBoxColumn412"
        '
        'DataGridViewTextBoxColumn1953
        '
        Me.DataGridViewTextBoxColumn1953.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn1953.Name = "DataGridViewTextBoxColumn1953"
        Me.DataGridViewTextBoxColumn1953.Width = 250
        '
        'DataGridViewTextBoxColumn1954
        '
        Me.DataGridViewTextBoxColumn1954.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1954.Name = "DataGridViewTextBoxColumn1954"
        Me.DataGridViewTextBoxColumn1954.Width = 150
        '
        'DataGridViewTextBoxColumn1955
        '
        Me.DataGridViewTextBoxColumn1955.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1955.Name = "DataGridViewTextBoxColumn1955"
        Me.DataGridViewTextBoxColumn1955.Width = 150
        '
        'DataGridViewTextBoxColumn1956
        '
        Me.DataGridViewTextBoxColumn1956.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1956.Name = "DataGridViewTextBoxColumn1956"
        Me.DataGridViewTextBoxColumn1956.Width = 50
        '
        'DataGridViewTextBoxColumn1957
        '
        Me.DataGridViewTextBoxColumn1957.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1957.Name = "DataGridViewTextBoxColumn1957"
        Me.DataGridViewTextBoxColumn1957.Width = 50
        '
        'DataGridViewTextBoxColumn1958
        '
        Me.DataGridViewTextBoxColumn1958.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1958.Name = "DataGridViewTextBoxColumn1958"
        Me.DataGridViewTextBoxColumn1958.Width = 50
        '
        'DataGridViewCheckBoxColumn413
        '
        Me.DataGridViewCheckBoxColumn413.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn413.Name = "DataGridViewCheckBoxColumn413"
        Me.DataGridViewCheckBoxColumn413.Width = 50
        '
        'DataGridViewTextBoxColumn1959
        '
        Me.DataGridViewTextBoxColumn1959.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1959.Name = "DataGridViewTextBoxColumn1959"
        '
        'DataGridViewTextBoxColumn1960
        '
        Me.DataGridViewTextBoxColumn1960.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1960.Name = "DataGridViewTextBoxColumn1960"
        '
        'DataGridViewTextBoxColumn1961
        '
        Me.DataGridViewTextBoxColumn1961.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1961.Name = "DataGridViewTextBoxColumn1961"
        '
        'DataGridViewTextBoxColumn1962
        '
        Me.DataGridViewTextBoxColumn1962.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1962.Name = "DataGridViewTextBoxColumn1962"
        '
        'DataGridViewCheckBoxColumn414
        '
        Me.DataGridViewCheckBoxColumn414.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn414.Name = "DataGridViewCheckBoxColumn414"
        '
        'DataGridViewTextBoxColumn1963
        '
        Me.DataGridViewTextBoxColumn1963.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn1963.Name = "DataGridViewTextBoxColumn1963"
        Me.DataGridViewTextBoxColumn1963.Width = 250
        '
        'DataGridViewTextBoxColumn1964
        '
        Me.DataGridViewTextBoxColumn1964.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1964.Name = "DataGridViewTextBoxColumn1964"
        Me.DataGridViewTextBoxColumn1964.Width = 150
        '
        'DataGridViewTextBoxColumn1965
        '
        Me.DataGridViewTextBoxColumn1965.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1965.Name = "DataGridViewTextBoxColumn1965"
        Me.DataGridViewTextBoxColumn1965.Width = 150
        '
        'DataGridViewTextBoxColumn1966
        '
        Me.DataGridViewTextBoxColumn1966.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1966.Name = "DataGridViewTextBoxColumn1966"
        Me.DataGridViewTextBoxColumn1966.Width = 50
        '
        'DataGridViewTextBoxColumn1967
        '
        Me.DataGridViewTextBoxColumn1967.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1967.Name = "DataGridViewTextBoxColumn1967"
        Me.DataGridViewTextBoxColumn1967.Width = 50
        '
        'DataGridViewTextBoxColumn1968
        '
        Me.DataGridViewTextBoxColumn1968.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1968.Name = "DataGridViewTextBoxColumn1968"
        Me.DataGridViewTextBoxColumn1968.Width = 50
        '
        'DataGridViewCheckBoxColumn415
        '
        Me.DataGridViewCheckBoxColumn415.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn415.Name = "DataGridViewCheckBoxColumn415"
        Me.DataGridViewCheckBoxColumn415.Width = 50
        '
        'DataGridViewTextBoxColumn1969
        '
        Me.DataGridViewTextBoxColumn1969.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1969.Name = "DataGridViewTextBoxColumn1969"
        '
        'DataGridViewTextBoxColumn1970
        '
        Me.DataGridViewTextBoxColumn1970.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1970.Name = "DataGridViewTextBoxColumn1970"
        '
        'DataGridViewTextBoxColumn1971
        '
        Me.DataGridViewTextBoxColumn1971.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1971.Name = "DataGridViewTextBoxColumn1971"
        '
        'DataGridViewTextBoxColumn1972
        '
        Me.DataGridViewTextBoxColumn1972.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1972.Name = "DataGridViewTextBoxColumn1972"
        '
        'DataGridViewCheckBoxColumn416
        '
        Me.DataGridViewCheckBoxColumn416.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn416.Name = "DataGridViewCheckBoxColumn416"
        '
        'DataGridViewTextBoxColumn1973
        '
        Me.DataGridViewTextBoxColumn1973.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn1973.Name = "DataGridViewTextBoxColumn1973"
        Me.DataGridViewTextBoxColumn1973.Width = 250
        '
        'DataGridViewTextBoxColumn1974
        '
        Me.DataGridViewTextBoxColumn1974.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1974.Name = "DataGridViewTextBoxColumn1974"
        Me.DataGridViewTextBoxColumn1974.Width = 150
        '
        'DataGridViewTextBoxColumn1975
        '
        Me.DataGridViewTextBoxColumn1975.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1975.Name = "DataGridViewTextBoxColumn1975"
        Me.DataGridViewTextBoxColumn1975.Width = 150
        '
        'DataGridViewTextBoxColumn1976
        '
        Me.DataGridViewTextBoxColumn1976.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1976.Name = "DataGridViewTextBoxColumn1976"
        Me.DataGridViewTextBoxColumn1976.Width = 50
        '
        'DataGridViewTextBoxColumn1977
        '
        Me.DataGridViewTextBoxColumn1977.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1977.Name = "DataGridViewTextBoxColumn1977"
        Me.DataGridViewTextBoxColumn1977.Width = 50
        '
        'DataGridViewTextBoxColumn1978
        '
        Me.DataGridViewTextBoxColumn1978.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1978.Name = "DataGridViewTextBoxColumn1978"
        Me.DataGridViewTextBoxColumn1978.Width = 50
        '
        'DataGridViewCheckBoxColumn417
        '
        Me.DataGridViewCheckBoxColumn417.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn417.Name = "DataGridViewCheckBoxColumn417"
        Me.DataGridViewCheckBoxColumn417.Width = 50
        '
        'DataGridViewTextBoxColumn1979
        '
        Me.DataGridViewTextBoxColumn1979.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1979.Name = "DataGridViewTextBoxColumn1979"
        '
        'DataGridViewTextBoxColumn1980
        '
        Me.DataGridViewTextBoxColumn1980.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1980.Name = "DataGridViewTextBoxColumn1980"
        '
        'DataGridViewTextBoxColumn1981
        '
        Me.DataGridViewTextBoxColumn1981.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1981.Name = "DataGridViewTextBoxColumn1981"
        '
        'DataGridViewTextBoxColumn1982
        '
        Me.DataGridViewTextBoxColumn1982.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1982.Name = "DataGridViewTextBoxColumn1982"
        '
        'DataGridViewCheckBoxColumn418
        '
        Me.DataGridViewCheckBoxColumn418.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn418.Name = "DataGridViewCheckBoxColumn418"
        '
        'DataGridViewTextBoxColumn1983
        '
        Me.DataGridViewTextBoxColumn1983.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn1983.Name = "DataGridViewTextBoxColumn1983"
        Me.DataGridViewTextBoxColumn1983.Width = 250
        '
        'DataGridViewTextBoxColumn1984
        '
        Me.DataGridViewTextBoxColumn1984.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1984.Name = "DataGridViewTextBoxColumn1984"
        Me.DataGridViewTextBoxColumn1984.Width = 150
        '
        'DataGridViewTextBoxColumn1985
        '
        Me.DataGridViewTextBoxColumn1985.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1985.Name = "DataGridViewTextBoxColumn1985"
        Me.DataGridViewTextBoxColumn1985.Width = 150
        '
        'DataGridViewTextBoxColumn1986
        '
        Me.DataGridViewTextBoxColumn1986.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1986.Name = "DataGridViewTextBoxColumn1986"
        Me.DataGridViewTextBoxColumn1986.Width = 50
        '
        'DataGridViewTextBoxColumn1987
        '
        Me.DataGridViewTextBoxColumn1987.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1987.Name = "DataGridViewTextBoxColumn1987"
        Me.DataGridViewTextBoxColumn1987.Width = 50
        '
        'DataGridViewTextBoxColumn1988
        '
        Me.DataGridViewTextBoxColumn1988.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1988.Name = "DataGridViewTextBoxColumn1988"
        Me.DataGridViewTextBoxColumn1988.Width = 50
        '
        'DataGridViewCheckBoxColumn419
        '
        Me.DataGridViewCheckBoxColumn419.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn419.Name = "DataGridViewCheckBoxColumn419"
        Me.DataGridViewCheckBoxColumn419.Width = 50
        '
        'DataGridViewTextBoxColumn1989
        '
        Me.DataGridViewTextBoxColumn1989.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1989.Name = "DataGridViewTextBoxColumn1989"
        '
        'DataGridViewTextBoxColumn1990
        '
        Me.DataGridViewTextBoxColumn1990.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1990.Name = "DataGridViewTextBoxColumn1990"
        '
        'DataGridViewTextBoxColumn1991
        '
        Me.DataGridViewTextBoxColumn1991.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1991.Name = "DataGridViewTextBoxColumn1991"
        '
        'DataGridViewTextBoxColumn1992
        '
        Me.DataGridViewTextBoxColumn1992.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1992.Name = "DataGridViewTextBoxColumn1992"
        '
        'DataGridViewCheckBoxColumn420
        '
        Me.DataGridViewCheckBoxColumn420.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn420.Name = "DataGridViewCheckBoxColumn420"
        '
        'DataGridViewTextBoxColumn1993
        '
        Me.DataGridViewTextBoxColumn1993.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn1993.Name = "DataGridViewTextBoxColumn1993"
        Me.DataGridViewTextBoxColumn1993.Width = 250
        '
        'DataGridViewTextBoxColumn1994
        '
        Me.DataGridViewTextBoxColumn1994.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1994.Name = "DataGridViewTextBoxColumn1994"
        Me.DataGridViewTextBoxColumn1994.Width = 150
        '
        'DataGridViewTextBoxColumn1995
        '
        Me.DataGridViewTextBoxColumn1995.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1995.Name = "DataGridViewTextBoxColumn1995"
        Me.DataGridViewTextBoxColumn1995.Width = 150
        '
        'DataGridViewTextBoxColumn1996
        '
        Me.DataGridViewTextBoxColumn1996.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1996.Name = "DataGridViewTextBoxColumn1996"
        Me.DataGridViewTextBoxColumn1996.Width = 50
        '
        'DataGridViewTextBoxColumn1997
        '
        Me.DataGridViewTextBoxColumn1997.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1997.Name = "DataGridViewTextBoxColumn1997"
        Me.DataGridViewTextBoxColumn1997.Width = 50
        '
        'DataGridViewTextBoxColumn1998
        '
        Me.DataGridViewTextBoxColumn1998.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1998.Name = "DataGridViewTextBoxColumn1998"
        Me.DataGridViewTextBoxColumn1998.Width = 50
        '
        'DataGridViewCheckBoxColumn421
        '
        Me.DataGridViewCheckBoxColumn421.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn421.Name = "DataGridViewCheckBoxColumn421"
        Me.DataGridViewCheckBoxColumn421.Width = 50
        '
        'DataGridViewTextBoxColumn1999
        '
        Me.DataGridViewTextBoxColumn1999.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1999.Name = "DataGridViewTextBoxColumn1999"
        '
        'DataGridViewTextBoxColumn2000
        '
        Me.DataGridViewTextBoxColumn2000.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2000.Name = "DataGridViewTextBoxColumn2000"
        '
        'DataGridViewTextBoxColumn2001
        '
        Me.DataGridViewTextBoxColumn2001.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2001.Name = "DataGridViewTextBoxColumn2001"
        '
        'DataGridViewTextBoxColumn2002
        '
        Me.DataGridViewTextBoxColumn2002.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2002.Name = "DataGridViewTextBoxColumn2002"
        '
        'DataGridViewCheckBoxColumn422
        '
        Me.DataGridViewCheckBoxColumn422.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn422.Name = "DataGridViewCheckBoxColumn422"
        '
        'DataGridViewTextBoxColumn2003
        '
        Me.DataGridViewTextBoxColumn2003.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn2003.Name = "DataGridViewTextBoxColumn2003"
        Me.DataGridViewTextBoxColumn2003.Width = 250
        '
        'DataGridViewTextBoxColumn2004
        '
        Me.DataGridViewTextBoxColumn2004.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2004.Name = "DataGridViewTextBoxColumn2004"
        Me.DataGridViewTextBoxColumn2004.Width = 150
        '
        'DataGridViewTextBoxColumn2005
        '
        Me.DataGridViewTextBoxColumn2005.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn2005.Name = "DataGridViewTextBoxColumn2005"
        Me.DataGridViewTextBoxColumn2005.Width = 150
        '
        'DataGridViewTextBoxColumn2006
        '
        Me.DataGridViewTextBoxColumn2006.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2006.Name = "DataGridViewTextBoxColumn2006"
        Me.DataGridViewTextBoxColumn2006.Width = 50
        '
        'DataGridViewTextBoxColumn2007
        '
        Me.DataGridViewTextBoxColumn2007.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2007.Name = "DataGridViewTextBoxColumn2007"
        Me.DataGridViewTextBoxColumn2007.Width = 50
        '
        'DataGridViewTextBoxColumn2008
        '
        Me.DataGridViewTextBoxColumn2008.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2008.Name = "DataGridViewTextBoxColumn2008"
        Me.DataGridViewTextBoxColumn2008.Width = 50
        '
        'DataGridViewCheckBoxColumn423
        '
        Me.DataGridViewCheckBoxColumn423.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn423.Name = "DataGridViewCheckBoxColumn423"
        Me.DataGridViewCheckBoxColumn423.Width = 50
        '
        'DataGridViewTextBoxColumn2009
        '
        Me.DataGridViewTextBoxColumn2009.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2009.Name = "DataGridViewTextBoxColumn2009"
        '
        'DataGridViewTextBoxColumn2010
        '
        Me.DataGridViewTextBoxColumn2010.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2010.Name = "DataGridViewTextBoxColumn2010"
        '
        'DataGridViewTextBoxColumn2011
        '
        Me.DataGridViewTextBoxColumn2011.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2011.Name = "DataGridViewTextBoxColumn2011"
        '
        'DataGridViewTextBoxColumn2012
        '
        Me.DataGridViewTextBoxColumn2012.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2012.Name = "DataGridViewTextBoxColumn2012"
        '
        'DataGridViewCheckBoxColumn424
        '
        Me.DataGridViewCheckBoxColumn424.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn424.Name = "DataGridViewCheckBoxColumn424"
        '
        'DataGridViewTextBoxColumn2013
        '
        Me.DataGridViewTextBoxColumn2013.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn2013.Name = "DataGridViewTextBoxColumn2013"
        Me.DataGridViewTextBoxColumn2013.Width = 250
        '
        'DataGridViewTextBoxColumn2014
        '
        Me.DataGridViewTextBoxColumn2014.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2014.Name = "DataGridViewTextBoxColumn2014"
        Me.DataGridViewTextBoxColumn2014.Width = 150
        '
        'DataGridViewTextBoxColumn2015
        '
        Me.DataGridViewTextBoxColumn2015.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn2015.Name = "DataGridViewTextBoxColumn2015"
        Me.DataGridViewTextBoxColumn2015.Width = 150
        '
        'DataGridViewTextBoxColumn2016
        '
        Me.DataGridViewTextBoxColumn2016.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2016.Name = "DataGridViewTextBoxColumn2016"
        Me.DataGridViewTextBoxColumn2016.Width = 50
        '
        'DataGridViewTextBoxColumn2017
        '
        Me.DataGridViewTextBoxColumn2017.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2017.Name = "DataGridViewTextBoxColumn2017"
        Me.DataGridViewTextBoxColumn2017.Width = 50
        '
        'DataGridViewTextBoxColumn2018
        '
        Me.DataGridViewTextBoxColumn2018.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2018.Name = "DataGridViewTextBoxColumn2018"
        Me.DataGridViewTextBoxColumn2018.Width = 50
        '
        'DataGridViewCheckBoxColumn425
        '
        Me.DataGridViewCheckBoxColumn425.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn425.Name = "DataGridViewCheckBoxColumn425"
        Me.DataGridViewCheckBoxColumn425.Width = 50
        '
        'DataGridViewTextBoxColumn2019
        '
        Me.DataGridViewTextBoxColumn2019.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2019.Name = "DataGridViewTextBoxColumn2019"
        '
        'DataGridViewTextBoxColumn2020
        '
        Me.DataGridViewTextBoxColumn2020.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2020.Name = "DataGridViewTextBoxColumn2020"
        '
        'DataGridViewTextBoxColumn2021
        '
        Me.DataGridViewTextBoxColumn2021.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2021.Name = "DataGridViewTextBoxColumn2021"
        '
        'DataGridViewTextBoxColumn2022
        '
        Me.DataGridViewTextBoxColumn2022.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2022.Name = "DataGridViewTextBoxColumn2022"
        '
        'DataGridViewCheckBoxColumn426
        '
        Me.DataGridViewCheckBoxColumn426.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn426.Name = "DataGridViewCheckBoxColumn426"
        '
        'DataGridViewTextBoxColumn2023
        '
        Me.DataGridViewTextBoxColumn2023.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn2023.Name = "DataGridViewTextBoxColumn2023"
        Me.DataGridViewTextBoxColumn2023.Width = 250
        '
        'DataGridViewTextBoxColumn2024
        '
        Me.DataGridViewTextBoxColumn2024.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2024.Name = "DataGridViewTextBoxColumn2024"
        Me.DataGridViewTextBoxColumn2024.Width = 150
        '
        'DataGridViewTextBoxColumn2025
        '
        Me.DataGridViewTextBoxColumn2025.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn2025.Name = "DataGridViewTextBoxColumn2025"
        Me.DataGridViewTextBoxColumn2025.Width = 150
        '
        'DataGridViewTextBoxColumn2026
        '
        Me.DataGridViewTextBoxColumn2026.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2026.Name = "DataGridViewTextBoxColumn2026"
        Me.DataGridViewTextBoxColumn2026.Width = 50
        '
        'DataGridViewTextBoxColumn2027
        '
        Me.DataGridViewTextBoxColumn2027.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2027.Name = "DataGridViewTextBoxColumn2027"
        Me.DataGridViewTextBoxColumn2027.Width = 50
        '
        'DataGridViewTextBoxColumn2028
        '
        Me.DataGridViewTextBoxColumn2028.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2028.Name = "DataGridViewTextBoxColumn2028"
        Me.DataGridViewTextBoxColumn2028.Width = 50
        '
        'DataGridViewCheckBoxColumn427
        '
        Me.DataGridViewCheckBoxColumn427.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn427.Name = "DataGridViewCheckBoxColumn427"
        Me.DataGridViewCheckBoxColumn427.Width = 50
        '
        'DataGridViewTextBoxColumn2029
        '
        Me.DataGridViewTextBoxColumn2029.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2029.Name = "DataGridViewTextBoxColumn2029"
        '
        'DataGridViewTextBoxColumn2030
        '
        Me.DataGridViewTextBoxColumn2030.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2030.Name = "DataGridViewTextBoxColumn2030"
        '
        'DataGridViewTextBoxColumn2031
        '
        Me.DataGridViewTextBoxColumn2031.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2031.Name = "DataGridViewTextBoxColumn2031"
        '
        'DataGridViewTextBoxColumn2032
        '
        Me.DataGridViewTextBoxColumn2032.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2032.Name = "DataGridViewTextBoxColumn2032"
        '
        'DataGridViewCheckBoxColumn428
        '
        Me.DataGridViewCheckBoxColumn428.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn428.Name = "DataGridViewCheckBoxColumn428"
        '
        'DataGridViewTextBoxColumn2033
        '
        Me.DataGridViewTextBoxColumn2033.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn2033.Name = "DataGridViewTextBoxColumn2033"
        Me.DataGridViewTextBoxColumn2033.Width = 250
        '
        'DataGridViewTextBoxColumn2034
        '
        Me.DataGridViewTextBoxColumn2034.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2034.Name = "DataGridViewTextBoxColumn2034"
        Me.DataGridViewTextBoxColumn2034.Width = 150
        '
        'DataGridViewTextBoxColumn2035
        '
        Me.DataGridViewTextBoxColumn2035.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn2035.Name = "DataGridViewTextBoxColumn2035"
        Me.DataGridViewTextBoxColumn2035.Width = 150
        '
        'DataGridViewTextBoxColumn2036
        '
        Me.DataGridViewTextBoxColumn2036.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2036.Name = "DataGridViewTextBoxColumn2036"
        Me.DataGridViewTextBoxColumn2036.Width = 50
        '
        'DataGridViewTextBoxColumn2037
        '
        Me.DataGridViewTextBoxColumn2037.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2037.Name = "DataGridViewTextBoxColumn2037"
        Me.DataGridViewTextBoxColumn2037.Width = 50
        '
        'DataGridViewTextBoxColumn2038
        '
        Me.DataGridViewTextBoxColumn2038.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2038.Name = "DataGridViewTextBoxColumn2038"
        Me.DataGridViewTextBoxColumn2038.Width = 50
        '
        'DataGridViewCheckBoxColumn429
        '
        Me.DataGridViewCheckBoxColumn429.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn429.Name = "DataGridViewCheckBoxColumn429"
        Me.DataGridViewCheckBoxColumn429.Width = 50
        '
        'DataGridViewTextBoxColumn2039
        '
        Me.DataGridViewTextBoxColumn2039.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2039.Name = "DataGridViewTextBoxColumn2039"
        '
        'DataGridViewTextBoxColumn2040
        '
        Me.DataGridViewTextBoxColumn2040.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2040.Name = "DataGridViewTextBoxColumn2040"
        '
        'DataGridViewTextBoxColumn2041
        '
        Me.DataGridViewTextBoxColumn2041.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2041.Name = "DataGridViewTextBoxColumn2041"
        '
        'DataGridViewTextBoxColumn2042
        '
        Me.DataGridViewTextBoxColumn2042.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2042.Name = "DataGridViewTextBoxColumn2042"
        '
        'DataGridViewCheckBoxColumn430
        '
        Me.DataGridViewCheckBoxColumn430.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn430.Name = "DataGridViewCheckBoxColumn430"
        '
        'DataGridViewTextBoxColumn2043
        '
        Me.DataGridViewTextBoxColumn2043.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn2043.Name = "DataGridViewTextBoxColumn2043"
        Me.DataGridViewTextBoxColumn2043.Width = 250
        '
        'DataGridViewTextBoxColumn2044
        '
        Me.DataGridViewTextBoxColumn2044.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2044.Name = "DataGridViewTextBoxColumn2044"
        Me.DataGridViewTextBoxColumn2044.Width = 150
        '
        'DataGridViewTextBoxColumn2045
        '
        Me.DataGridViewTextBoxColumn2045.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn2045.Name = "DataGridViewTextBoxColumn2045"
        Me.DataGridViewTextBoxColumn2045.Width = 150
        '
        'DataGridViewTextBoxColumn2046
        '
        Me.DataGridViewTextBoxColumn2046.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2046.Name = "DataGridViewTextBoxColumn2046"
        Me.DataGridViewTextBoxColumn2046.Width = 50
        '
        'DataGridViewTextBoxColumn2047
        '
        Me.DataGridViewTextBoxColumn2047.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2047.Name = "DataGridViewTextBoxColumn2047"
        Me.DataGridViewTextBoxColumn2047.Width = 50
        '
        'DataGridViewTextBoxColumn2048
        '
        Me.DataGridViewTextBoxColumn2048.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2048.Name = "DataGridViewTextBoxColumn2048"
        Me.DataGridViewTextBoxColumn2048.Width = 50
        '
        'DataGridViewCheckBoxColumn431
        '
        Me.DataGridViewCheckBoxColumn431.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn431.Name = "DataGridViewCheckBoxColumn431"
        Me.DataGridViewCheckBoxColumn431.Width = 50
        '
        'DataGridViewTextBoxColumn2049
        '
        Me.DataGridViewTextBoxColumn2049.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2049.Name = "DataGridViewTextBoxColumn2049"
        '
        'DataGridViewTextBoxColumn2050
        '
        Me.DataGridViewTextBoxColumn2050.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2050.Name = "DataGridViewTextBoxColumn2050"
        '
        'DataGridViewTextBoxColumn2051
        '
        Me.DataGridViewTextBoxColumn2051.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2051.Name = "DataGridViewTextBoxColumn2051"
        '
        'DataGridViewTextBoxColumn2052
        '
        Me.DataGridViewTextBoxColumn2052.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2052.Name = "DataGridViewTextBoxColumn2052"
        '
        'DataGridViewCheckBoxColumn432
        '
        Me.DataGridViewCheckBoxColumn432.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn432.Name = "DataGridViewCheckBoxColumn432"
        '
        'DataGridViewTextBoxColumn2053
        '
        Me.DataGridViewTextBoxColumn2053.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn2053.Name = "DataGridViewTextBoxColumn2053"
        Me.DataGridViewTextBoxColumn2053.Width = 250
        '
        'DataGridViewTextBoxColumn2054
        '
        Me.DataGridViewTextBoxColumn2054.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2054.Name = "DataGridViewTextBoxColumn2054"
        Me.DataGridViewTextBoxColumn2054.Width = 150
        '
        'DataGridViewTextBoxColumn2055
        '
        Me.DataGridViewTextBoxColumn2055.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn2055.Name = "DataGridViewTextBoxColumn2055"
        Me.DataGridViewTextBoxColumn2055.Width = 150
        '
        'DataGridViewTextBoxColumn2056
        '
        Me.DataGridViewTextBoxColumn2056.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2056.Name = "DataGridViewTextBoxColumn2056"
        Me.DataGridViewTextBoxColumn2056.Width = 50
        '
        'DataGridViewTextBoxColumn2057
        '
        Me.DataGridViewTextBoxColumn2057.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2057.Name = "DataGridViewTextBoxColumn2057"
        Me.DataGridViewTextBoxColumn2057.Width = 50
        '
        'DataGridViewTextBoxColumn2058
        '
        Me.DataGridViewTextBoxColumn2058.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2058.Name = "DataGridViewTextBoxColumn2058"
        Me.DataGridViewTextBoxColumn2058.Width = 50
        '
        'DataGridViewCheckBoxColumn433
        '
        Me.DataGridViewCheckBoxColumn433.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn433.Name = "DataGridViewCheckBoxColumn433"
        Me.DataGridViewCheckBoxColumn433.Width = 50
        '
        'DataGridViewTextBoxColumn2059
        '
        Me.DataGridViewTextBoxColumn2059.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2059.Name = "DataGridViewTextBoxColumn2059"
        '
        'DataGridViewTextBoxColumn2060
        '
        Me.DataGridViewTextBoxColumn2060.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2060.Name = "DataGridViewTextBoxColumn2060"
        '
        'DataGridViewTextBoxColumn2061
        '
        Me.DataGridViewTextBoxColumn2061.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2061.Name = "DataGridViewTextBoxColumn2061"
        '
        'DataGridViewTextBoxColumn2062
        '
        Me.DataGridViewTextBoxColumn2062.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2062.Name = "DataGridViewTextBoxColumn2062"
        '
        'DataGridViewCheckBoxColumn434
        '
        Me.DataGridViewCheckBoxColumn434.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn434.Name = "DataGridViewCheckBoxColumn434"
        '
        'DataGridViewTextBoxColumn2063
        '
        Me.DataGridViewTextBoxColumn2063.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn2063.Name = "DataGridViewTextBoxColumn2063"
        Me.DataGridViewTextBoxColumn2063.Width = 250
        '
        'DataGridViewTextBoxColumn2064
        '
        Me.DataGridViewTextBoxColumn2064.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2064.Name = "DataGridViewTextBoxColumn2064"
        Me.DataGridViewTextBoxColumn2064.Width = 150
        '
        'DataGridViewTextBoxColumn2065
        '
        Me.DataGridViewTextBoxColumn2065.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn2065.Name = "DataGridViewTextBoxColumn2065"
        Me.DataGridViewTextBoxColumn2065.Width = 150
        '
        'DataGridViewTextBoxColumn2066
        '
        Me.DataGridViewTextBoxColumn2066.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2066.Name = "DataGridViewTextBoxColumn2066"
        Me.DataGridViewTextBoxColumn2066.Width = 50
        '
        'DataGridViewTextBoxColumn2067
        '
        Me.DataGridViewTextBoxColumn2067.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2067.Name = "DataGridViewTextBoxColumn2067"
        Me.DataGridViewTextBoxColumn2067.Width = 50
        '
        'DataGridViewTextBoxColumn2068
        '
        Me.DataGridViewTextBoxColumn2068.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2068.Name = "DataGridViewTextBoxColumn2068"
        Me.DataGridViewTextBoxColumn2068.Width = 50
        '
        'DataGridViewCheckBoxColumn435
        '
        Me.DataGridViewCheckBoxColumn435.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn435.Name = "DataGridViewCheckBoxColumn435"
        Me.DataGridViewCheckBoxColumn435.Width = 50
        '
        'DataGridViewTextBoxColumn2069
        '
        Me.DataGridViewTextBoxColumn2069.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2069.Name = "DataGridViewTextBoxColumn2069"
        '
        'DataGridViewTextBoxColumn2070
        '
        Me.DataGridViewTextBoxColumn2070.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2070.Name = "DataGridViewTextBoxColumn2070"
        '
        'DataGridViewTextBoxColumn2071
        '
        Me.DataGridViewTextBoxColumn2071.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2071.Name = "DataGridViewTextBoxColumn2071"
        '
        'DataGridViewTextBoxColumn2072
        '
        Me.DataGridViewTextBoxColumn2072.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2072.Name = "DataGridViewTextBoxColumn2072"
        '
        'DataGridViewCheckBoxColumn436
        '
        Me.DataGridViewCheckBoxColumn436.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn436.Name = "DataGridViewCheckBoxColumn436"
        '
        'DataGridViewTextBoxColumn2073
        '
        Me.DataGridViewTextBoxColumn2073.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn2073.Name = "DataGridViewTextBoxColumn2073"
        Me.DataGridViewTextBoxColumn2073.Width = 250
        '
        'DataGridViewTextBoxColumn2074
        '
        Me.DataGridViewTextBoxColumn2074.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2074.Name = "DataGridViewTextBoxColumn2074"
        Me.DataGridViewTextBoxColumn2074.Width = 150
        '
        'DataGridViewTextBoxColumn2075
        '
        Me.DataGridViewTextBoxColumn2075.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn2075.Name = "DataGridViewTextBoxColumn2075"
        Me.DataGridViewTextBoxColumn2075.Width = 150
        '
        'DataGridViewTextBoxColumn2076
        '
        Me.DataGridViewTextBoxColumn2076.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2076.Name = "DataGridViewTextBoxColumn2076"
        Me.DataGridViewTextBoxColumn2076.Width = 50
        '
        'DataGridViewTextBoxColumn2077
        '
        Me.DataGridViewTextBoxColumn2077.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2077.Name = "DataGridViewTextBoxColumn2077"
        Me.DataGridViewTextBoxColumn2077.Width = 50
        '
        'DataGridViewTextBoxColumn2078
        '
        Me.DataGridViewTextBoxColumn2078.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2078.Name = "DataGridViewTextBoxColumn2078"
        Me.DataGridViewTextBoxColumn2078.Width = 50
        '
        'DataGridViewCheckBoxColumn437
        '
        Me.DataGridViewCheckBoxColumn437.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn437.Name = "DataGridViewCheckBoxColumn437"
        Me.DataGridViewCheckBoxColumn437.Width = 50
        '
        'DataGridViewTextBoxColumn2079
        '
        Me.DataGridViewTextBoxColumn2079.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2079.Name = "DataGridViewTextBoxColumn2079"
        '
        'DataGridViewTextBoxColumn2080
        '
        Me.DataGridViewTextBoxColumn2080.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2080.Name = "DataGridViewTextBoxColumn2080"
        '
        'DataGridViewTextBoxColumn2081
        '
        Me.DataGridViewTextBoxColumn2081.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2081.Name = "DataGridViewTextBoxColumn2081"
        '
        'DataGridViewTextBoxColumn2082
        '
        Me.DataGridViewTextBoxColumn2082.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2082.Name = "DataGridViewTextBoxColumn2082"
        '
        'DataGridViewCheckBoxColumn438
        '
        Me.DataGridViewCheckBoxColumn438.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn438.Name = "DataGridViewCheckBoxColumn438"
        '
        'DataGridViewTextBoxColumn2083
        '
        Me.DataGridViewTextBoxColumn2083.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn2083.Name = "DataGridViewTextBoxColumn2083"
        Me.DataGridViewTextBoxColumn2083.Width = 250
        '
        'DataGridViewTextBoxColumn2084
        '
        Me.DataGridViewTextBoxColumn2084.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2084.Name = "DataGridViewTextBoxColumn2084"
        Me.DataGridViewTextBoxColumn2084.Width = 150
        '
        'DataGridViewTextBoxColumn2085
        '
        Me.DataGridViewTextBoxColumn2085.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn2085.Name = "DataGridViewTextBoxColumn2085"
        Me.DataGridViewTextBoxColumn2085.Width = 150
        '
        'DataGridViewTextBoxColumn2086
        '
        Me.DataGridViewTextBoxColumn2086.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2086.Name = "DataGridViewTextBoxColumn2086"
        Me.DataGridViewTextBoxColumn2086.Width = 50
        '
        'DataGridViewTextBoxColumn2087
        '
        Me.DataGridViewTextBoxColumn2087.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2087.Name = "DataGridViewTextBoxColumn2087"
        Me.DataGridViewTextBoxColumn2087.Width = 50
        '
        'DataGridViewTextBoxColumn2088
        '
        Me.DataGridViewTextBoxColumn2088.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2088.Name = "DataGridViewTextBoxColumn2088"
        Me.DataGridViewTextBoxColumn2088.Width = 50
        '
        'DataGridViewCheckBoxColumn439
        '
        Me.DataGridViewCheckBoxColumn439.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn439.Name = "DataGridViewCheckBoxColumn439"
        Me.DataGridViewCheckBoxColumn439.Width = 50
        '
        'DataGridViewTextBoxColumn2089
        '
        Me.DataGridViewTextBoxColumn2089.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2089.Name = "DataGridViewTextBoxColumn2089"
        '
        'DataGridViewTextBoxColumn2090
        '
        Me.DataGridViewTextBoxColumn2090.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2090.Name = "DataGridViewTextBoxColumn2090"
    End Sub

End Class
