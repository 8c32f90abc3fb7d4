Partial Class FormServer
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        '
        'DataGridViewTextBoxColumn2091
        '
        Me.DataGridViewTextBoxColumn2091.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2091.Name = "DataGridViewTextBoxColumn2091"
        '
        'DataGridViewTextBoxColumn2092
        '
        Me.DataGridViewTextBoxColumn2092.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2092.Name = "DataGridViewTextBoxColumn2092"
        '
        'DataGridViewCheckBoxColumn440
        '
        Me.DataGridViewCheckBoxColumn440.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn440.Name = "DataGridViewCheckBoxColumn440"
        '
        'DataGridViewTextBoxColumn2093
        '
        Me.DataGridViewTextBoxColumn2093.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn2093.Name = "DataGridViewTextBoxColumn2093"
        Me.DataGridViewTextBoxColumn2093.Width = 250
        '
        'DataGridViewTextBoxColumn2094
        '
        Me.DataGridViewTextBoxColumn2094.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2094.Name = "DataGridViewTextBoxColumn2094"
        Me.DataGridViewTextBoxColumn2094.Width = 150
        '
        'DataGridViewTextBoxColumn2095
        '
        Me.DataGridViewTextBoxColumn2095.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn2095.Name = "DataGridViewTextBoxColumn2095"
        Me.DataGridViewTextBoxColumn2095.Width = 150
        '
        'DataGridViewTextBoxColumn2096
        '
        Me.DataGridViewTextBoxColumn2096.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2096.Name = "DataGridViewTextBoxColumn2096"
        Me.DataGridViewTextBoxColumn2096.Width = 50
        '
        'DataGridViewTextBoxColumn2097
        '
        Me.DataGridViewTextBoxColumn2097.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2097.Name = "DataGridViewTextBoxColumn2097"
        Me.DataGridViewTextBoxColumn2097.Width = 50
        '
        'DataGridViewTextBoxColumn2098
        '
        Me.DataGridViewTextBoxColumn2098.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2098.Name = "DataGridViewTextBoxColumn2098"
        Me.DataGridViewTextBoxColumn2098.Width = 50
        '
        'DataGridViewCheckBoxColumn441
        '
        Me.DataGridViewCheckBoxColumn441.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn441.Name = "DataGridViewCheckBoxColumn441"
        Me.DataGridViewCheckBoxColumn441.Width = 50
        '
        'DataGridViewTextBoxColumn2099
        '
        Me.DataGridViewTextBoxColumn2099.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2099.Name = "DataGridViewTextBoxColumn2099"
        '
        'DataGridViewTextBoxColumn2100
        '
        Me.DataGridViewTextBoxColumn2100.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2100.Name = "DataGridViewTextBoxColumn2100"
        '
        'DataGridViewTextBoxColumn2101
        '
        Me.DataGridViewTextBoxColumn2101.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2101.Name = "DataGridViewTextBoxColumn2101"
        '
        'DataGridViewTextBoxColumn2102
        '
        Me.DataGridViewTextBoxColumn2102.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2102.Name = "DataGridViewTextBoxColumn2102"
        '
        'DataGridViewCheckBoxColumn442
        '
        Me.DataGridViewCheckBoxColumn442.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn442.Name = "DataGridViewCheckBoxColumn442"
        '
        'DataGridViewTextBoxColumn2103
        '
        Me.DataGridViewTextBoxColumn2103.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn2103.Name = "DataGridViewTextBoxColumn2103"
        Me.DataGridViewTextBoxColumn2103.Width = 250
        '
        'DataGridViewTextBoxColumn2104
        '
        Me.DataGridViewTextBoxColumn2104.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2104.Name = "DataGridViewTextBoxColumn2104"
        Me.DataGridViewTextBoxColumn2104.Width = 150
        '
        'DataGridViewTextBoxColumn2105
        '
        Me.DataGridViewTextBoxColumn2105.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn2105.Name = "DataGridViewTextBoxColumn2105"
        Me.DataGridViewTextBoxColumn2105.Width = 150
        '
        'DataGridViewTextBoxColumn2106
        '
        Me.DataGridViewTextBoxColumn2106.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2106.Name = "DataGridViewTextBoxColumn2106"
        Me.DataGridViewTextBoxColumn2106.Width = 50
        '
        'DataGridViewTextBoxColumn2107
        '
        Me.DataGridViewTextBoxColumn2107.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2107.Name = "DataGridViewTextBoxColumn2107"
        Me.DataGridViewTextBoxColumn2107.Width = 50
        '
        'DataGridViewTextBoxColumn2108
        '
        Me.DataGridViewTextBoxColumn2108.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2108.Name = "DataGridViewTextBoxColumn2108"
        Me.DataGridViewTextBoxColumn2108.Width = 50
        '
        'DataGridViewCheckBoxColumn443
        '
        Me.DataGridViewCheckBoxColumn443.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn443.Name = "DataGridViewCheckBoxColumn443"
        Me.DataGridViewCheckBoxColumn443.Width = 50
        '
        'DataGridViewTextBoxColumn2109
        '
        Me.DataGridViewTextBoxColumn2109.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2109.Name = "DataGridViewTextBoxColumn2109"
        '
        'DataGridViewTextBoxColumn2110
        '
        Me.DataGridViewTextBoxColumn2110.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2110.Name = "DataGridViewTextBoxColumn2110"
        '
        'DataGridViewTextBoxColumn2111
        '
        Me.DataGridViewTextBoxColumn2111.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2111.Name = "DataGridViewTextBoxColumn2111"
        '
        'DataGridViewTextBoxColumn2112
        '
        Me.DataGridViewTextBoxColumn2112.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2112.Name = "DataGridViewTextBoxColumn2112"
        '
        'DataGridViewCheckBoxColumn444
        '
        Me.DataGridViewCheckBoxColumn444.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn444.Name = "DataGridViewCheckBoxColumn444"
        '
        'DataGridViewTextBoxColumn2113
        '
        Me.DataGridViewTextBoxColumn2113.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn2113.Name = "DataGridViewTextBoxColumn2113"
        Me.DataGridViewTextBoxColumn2113.Width = 250
        '
        'DataGridViewTextBoxColumn2114
        '
        Me.DataGridViewTextBoxColumn2114.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2114.Name = "DataGridViewTextBoxColumn2114"
        Me.DataGridViewTextBoxColumn2114.Width = 150
        '
        'DataGridViewTextBoxColumn2115
        '
        Me.DataGridViewTextBoxColumn2115.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn2115.Name = "DataGridViewTextBoxColumn2115"
        Me.DataGridViewTextBoxColumn2115.Width = 150
        '
        'DataGridViewTextBoxColumn2116
        '
        Me.DataGridViewTextBoxColumn2116.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2116.Name = "DataGridViewTextBoxColumn2116"
        Me.DataGridViewTextBoxColumn2116.Width = 50
        '
        'DataGridViewTextBoxColumn2117
        '
        Me.DataGridViewTextBoxColumn2117.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2117.Name = "DataGridViewTextBoxColumn2117"
        Me.DataGridViewTextBoxColumn2117.Width = 50
        '
        'DataGridViewTextBoxColumn2118
        '
        Me.DataGridViewTextBoxColumn2118.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2118.Name = "DataGridViewTextBoxColumn2118"
        Me.DataGridViewTextBoxColumn2118.Width = 50
        '
        'DataGridViewCheckBoxColumn445
        '
        Me.DataGridViewCheckBoxColumn445.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn445.Name = "DataGridViewCheckBoxColumn445"
        Me.DataGridViewCheckBoxColumn445.Width = 50
        '
        'DataGridViewTextBoxColumn2119
        '
        Me.DataGridViewTextBoxColumn2119.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2119.Name = "DataGridViewTextBoxColumn2119"
        '
        'DataGridViewTextBoxColumn2120
        '
        Me.DataGridViewTextBoxColumn2120.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2120.Name = "DataGridViewTextBoxColumn2120"
        '
        'DataGridViewTextBoxColumn2121
        '
        Me.DataGridViewTextBoxColumn2121.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2121.Name = "DataGridViewTextBoxColumn2121"
        '
        'DataGridViewTextBoxColumn2122
        '
        Me.DataGridViewTextBoxColumn2122.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2122.Name = "DataGridViewTextBoxColumn2122"
        '
        'DataGridViewCheckBoxColumn446
        '
        Me.DataGridViewCheckBoxColumn446.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn446.Name = "DataGridViewCheckBoxColumn446"
        '
        'DataGridViewTextBoxColumn2123
        '
        Me.DataGridViewTextBoxColumn2123.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn2123.Name = "DataGridViewTextBoxColumn2123"
        Me.DataGridViewTextBoxColumn2123.Width = 250
        '
        'DataGridViewTextBoxColumn2124
        '
        Me.DataGridViewTextBoxColumn2124.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2124.Name = "DataGridViewTextBoxColumn2124"
        Me.DataGridViewTextBoxColumn2124.Width = 150
        '
        'DataGridViewTextBoxColumn2125
        '
        Me.DataGridViewTextBoxColumn2125.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn2125.Name = "DataGridViewTextBoxColumn2125"
        Me.DataGridViewTextBoxColumn2125.Width = 150
        '
        'DataGridViewTextBoxColumn2126
        '
        Me.DataGridViewTextBoxColumn2126.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2126.Name = "DataGridViewTextBoxColumn2126"
        Me.DataGridViewTextBoxColumn2126.Width = 50
        '
        'DataGridViewTextBoxColumn2127
        '
        Me.DataGridViewTextBoxColumn2127.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2127.Name = "DataGridViewTextBoxColumn2127"
        Me.DataGridViewTextBoxColumn2127.Width = 50
        '
        'DataGridViewTextBoxColumn2128
        '
        Me.DataGridViewTextBoxColumn2128.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2128.Name = "DataGridViewTextBoxColumn2128"
        Me.DataGridViewTextBoxColumn2128.Width = 50
        '
        'DataGridViewCheckBoxColumn447
        '
        Me.DataGridViewCheckBoxColumn447.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn447.Name = "DataGridViewCheckBoxColumn447"
        Me.DataGridViewCheckBoxColumn447.Width = 50
        '
        'DataGridViewTextBoxColumn2129
        '
        Me.DataGridViewTextBoxColumn2129.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2129.Name = "DataGridViewTextBoxColumn2129"
        '
        'DataGridViewTextBoxColumn2130
        '
        Me.DataGridViewTextBoxColumn2130.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2130.Name = "DataGridViewTextBoxColumn2130"
        '
        'DataGridViewTextBoxColumn2131
        '
        Me.DataGridViewTextBoxColumn2131.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2131.Name = "DataGridViewTextBoxColumn2131"
        '
        'DataGridViewTextBoxColumn2132
        '
        Me.DataGridViewTextBoxColumn2132.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2132.Name = "DataGridViewTextBoxColumn2132"
        '
        'DataGridViewCheckBoxColumn448
        '
        Me.DataGridViewCheckBoxColumn448.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn448.Name = "DataGridViewCheckBoxColumn448"
        '
        'DataGridViewTextBoxColumn2133
        '
        Me.DataGridViewTextBoxColumn2133.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn2133.Name = "DataGridViewTextBoxColumn2133"
        Me.DataGridViewTextBoxColumn2133.Width = 250
        '
        'DataGridViewTextBoxColumn2134
        '
        Me.DataGridViewTextBoxColumn2134.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2134.Name = "DataGridViewTextBoxColumn2134"
        Me.DataGridViewTextBoxColumn2134.Width = 150
        '
        'DataGridViewTextBoxColumn2135
        '
        Me.DataGridViewTextBoxColumn2135.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn2135.Name = "DataGridViewTextBoxColumn2135"
        Me.DataGridViewTextBoxColumn2135.Width = 150
        '
        'DataGridViewTextBoxColumn2136
        '
        Me.DataGridViewTextBoxColumn2136.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2136.Name = "DataGridViewTextBoxColumn2136"
        Me.DataGridViewTextBoxColumn2136.Width = 50
        '
        'DataGridViewTextBoxColumn2137
        '
        Me.DataGridViewTextBoxColumn2137.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2137.Name = "DataGridViewTextBoxColumn2137"
        Me.DataGridViewTextBoxColumn2137.Width = 50
        '
        'DataGridViewTextBoxColumn2138
        '
        Me.DataGridViewTextBoxColumn2138.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2138.Name = "DataGridViewTextBoxColumn2138"
        Me.DataGridViewTextBoxColumn2138.Width = 50
        '
        'DataGridViewCheckBoxColumn449
        '
        Me.DataGridViewCheckBoxColumn449.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn449.Name = "DataGridViewCheckBoxColumn449"
        Me.DataGridViewCheckBoxColumn449.Width = 50
        '
        'DataGridViewTextBoxColumn2139
        '
        Me.DataGridViewTextBoxColumn2139.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2139.Name = "DataGridViewTextBoxColumn2139"
        '
        'DataGridViewTextBoxColumn2140
        '
        Me.DataGridViewTextBoxColumn2140.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2140.Name = "DataGridViewTextBoxColumn2140"
        '
        'DataGridViewTextBoxColumn2141
        '
        Me.DataGridViewTextBoxColumn2141.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2141.Name = "DataGridViewTextBoxColumn2141"
        '
        'DataGridViewTextBoxColumn2142
        '
        Me.DataGridViewTextBoxColumn2142.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2142.Name = "DataGridViewTextBoxColumn2142"
        '
        'DataGridViewCheckBoxColumn450
        '
        Me.DataGridViewCheckBoxColumn450.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn450.Name = "DataGridViewCheckBoxColumn450"
        '
        'DataGridViewTextBoxColumn2143
        '
        Me.DataGridViewTextBoxColumn2143.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn2143.Name = "DataGridViewTextBoxColumn2143"
        Me.DataGridViewTextBoxColumn2143.Width = 250
        '
        'DataGridViewTextBoxColumn2144
        '
        Me.DataGridViewTextBoxColumn2144.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2144.Name = "DataGridViewTextBoxColumn2144"
        Me.DataGridViewTextBoxColumn2144.Width = 150
        '
        'DataGridViewTextBoxColumn2145
        '
        Me.DataGridViewTextBoxColumn2145.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn2145.Name = "DataGridViewTextBoxColumn2145"
        Me.DataGridViewTextBoxColumn2145.Width = 150
        '
        'DataGridViewTextBoxColumn2146
        '
        Me.DataGridViewTextBoxColumn2146.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2146.Name = "DataGridViewTextBoxColumn2146"
        Me.DataGridViewTextBoxColumn2146.Width = 50
        '
        'DataGridViewTextBoxColumn2147
        '
        Me.DataGridViewTextBoxColumn2147.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2147.Name = "DataGridViewTextBoxColumn2147"
        Me.DataGridViewTextBoxColumn2147.Width = 50
        '
        'DataGridViewTextBoxColumn2148
        '
        Me.DataGridViewTextBoxColumn2148.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2148.Name = "DataGridViewTextBoxColumn2148"
        Me.DataGridViewTextBoxColumn2148.Width = 50
        '
        'DataGridViewCheckBoxColumn451
        '
        Me.DataGridViewCheckBoxColumn451.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn451.Name = "DataGridViewCheckBoxColumn451"
        Me.DataGridViewCheckBoxColumn451.Width = 50
        '
        'DataGridViewTextBoxColumn2149
        '
        Me.DataGridViewTextBoxColumn2149.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2149.Name = "DataGridViewTextBoxColumn2149"
        '
        'DataGridViewTextBoxColumn2150
        '
        Me.DataGridViewTextBoxColumn2150.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2150.Name = "DataGridViewTextBoxColumn2150"
        '
        'DataGridViewTextBoxColumn2151
        '
        Me.DataGridViewTextBoxColumn2151.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2151.Name = "DataGridViewTextBoxColumn2151"
        '
        'DataGridViewTextBoxColumn2152
        '
        Me.DataGridViewTextBoxColumn2152.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2152.Name = "DataGridViewTextBoxColumn2152"
        '
        'DataGridViewCheckBoxColumn452
        '
        Me.DataGridViewCheckBoxColumn452.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn452.Name = "DataGridViewCheckBoxColumn452"
        '
        'DataGridViewTextBoxColumn2153
        '
        Me.DataGridViewTextBoxColumn2153.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn2153.Name = "DataGridViewTextBoxColumn2153"
        Me.DataGridViewTextBoxColumn2153.Width = 250
        '
        'DataGridViewTextBoxColumn2154
        '
        Me.DataGridViewTextBoxColumn2154.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2154.Name = "DataGridViewTextBoxColumn2154"
        Me.DataGridViewTextBoxColumn2154.Width = 150
        '
        'DataGridViewTextBoxColumn2155
        '
        Me.DataGridViewTextBoxColumn2155.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn2155.Name = "DataGridViewTextBoxColumn2155"
        Me.DataGridViewTextBoxColumn2155.Width = 150
        '
        'DataGridViewTextBoxColumn2156
        '
        Me.DataGridViewTextBoxColumn2156.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2156.Name = "DataGridViewTextBoxColumn2156"
        Me.DataGridViewTextBoxColumn2156.Width = 50
        '
        'DataGridViewTextBoxColumn2157
        '
        Me.DataGridViewTextBoxColumn2157.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2157.Name = "DataGridViewTextBoxColumn2157"
        Me.DataGridViewTextBoxColumn2157.Width = 50
        '
        'DataGridViewTextBoxColumn2158
        '
        Me.DataGridViewTextBoxColumn2158.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2158.Name = "DataGridViewTextBoxColumn2158"
        Me.DataGridViewTextBoxColumn2158.Width = 50
        '
        'DataGridViewCheckBoxColumn453
        '
        Me.DataGridViewCheckBoxColumn453.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn453.Name = "DataGridViewCheckBoxColumn453"
        Me.DataGridViewCheckBoxColumn453.Width = 50
        '
        'DataGridViewTextBoxColumn2159
        '
        Me.DataGridViewTextBoxColumn2159.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2159.Name = "DataGridViewTextBoxColumn2159"
        '
        'DataGridViewTextBoxColumn2160
        '
        Me.DataGridViewTextBoxColumn2160.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2160.Name = "DataGridViewTextBoxColumn2160"
        '
        'DataGridViewTextBoxColumn2161
        '
        Me.DataGridViewTextBoxColumn2161.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2161.Name = "DataGridViewTextBoxColumn2161"
        '
        'DataGridViewTextBoxColumn2162
        '
        Me.DataGridViewTextBoxColumn2162.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2162.Name = "DataGridViewTextBoxColumn2162"
        '
        'DataGridViewCheckBoxColumn454
        '
        Me.DataGridViewCheckBoxColumn454.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn454.Name = "DataGridViewCheckBoxColumn454"
        '
        'DataGridViewTextBoxColumn2163
        '
        Me.DataGridViewTextBoxColumn2163.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn2163.Name = "DataGridViewTextBoxColumn2163"
        Me.DataGridViewTextBoxColumn2163.Width = 250
        '
        'DataGridViewTextBoxColumn2164
        '
        Me.DataGridViewTextBoxColumn2164.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2164.Name = "DataGridViewTextBoxColumn2164"
        Me.DataGridViewTextBoxColumn2164.Width = 150
        '
        'DataGridViewTextBoxColumn2165
        '
        Me.DataGridViewTextBoxColumn2165.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn2165.Name = "DataGridViewTextBoxColumn2165"
        Me.DataGridViewTextBoxColumn2165.Width = 150
        '
        'DataGridViewTextBoxColumn2166
        '
        Me.DataGridViewTextBoxColumn2166.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2166.Name = "DataGridViewTextBoxColumn2166"
        Me.DataGridViewTextBoxColumn2166.Width = 50
        '
        'DataGridViewTextBoxColumn2167
        '
        Me.DataGridViewTextBoxColumn2167.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2167.Name = "DataGridViewTextBoxColumn2167"
        Me.DataGridViewTextBoxColumn2167.Width = 50
        '
        'DataGridViewTextBoxColumn2168
        '
        Me.DataGridViewTextBoxColumn2168.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2168.Name = "DataGridViewTextBoxColumn2168"
        Me.DataGridViewTextBoxColumn2168.Width = 50
        '
        'DataGridViewCheckBoxColumn455
        '
        Me.DataGridViewCheckBoxColumn455.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn455.Name = "DataGridViewCheckBoxColumn455"
        Me.DataGridViewCheckBoxColumn455.Width = 50
        '
        'DataGridViewTextBoxColumn2169
        '
        Me.DataGridViewTextBoxColumn2169.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2169.Name = "DataGridViewTextBoxColumn2169"
        '
        'DataGridViewTextBoxColumn2170
        '
        Me.DataGridViewTextBoxColumn2170.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2170.Name = "DataGridViewTextBoxColumn2170"
        '
        'DataGridViewTextBoxColumn2171
        '
        Me.DataGridViewTextBoxColumn2171.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2171.Name = "DataGridViewTextBoxColumn2171"
        '
        'DataGridViewTextBoxColumn2172
        '
        Me.DataGridViewTextBoxColumn2172.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2172.Name = "DataGridViewTextBoxColumn2172"
        '
        'DataGridViewCheckBoxColumn456
        '
        Me.DataGridViewCheckBoxColumn456.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn456.Name = "DataGridViewCheckBoxColumn456"
        '
        'DataGridViewTextBoxColumn2173
        '
        Me.DataGridViewTextBoxColumn2173.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn2173.Name = "DataGridViewTextBoxColumn2173"
        Me.DataGridViewTextBoxColumn2173.Width = 250
        '
        'DataGridViewTextBoxColumn2174
        '
        Me.DataGridViewTextBoxColumn2174.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2174.Name = "DataGridViewTextBoxColumn2174"
        Me.DataGridViewTextBoxColumn2174.Width = 150
        '
        'DataGridViewTextBoxColumn2175
        '
        Me.DataGridViewTextBoxColumn2175.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn2175.Name = "DataGridViewTextBoxColumn2175"
        Me.DataGridViewTextBoxColumn2175.Width = 150
        '
        'DataGridViewTextBoxColumn2176
        '
        Me.DataGridViewTextBoxColumn2176.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2176.Name = "DataGridViewTextBoxColumn2176"
        Me.DataGridViewTextBoxColumn2176.Width = 50
        '
        'DataGridViewTextBoxColumn2177
        '
        Me.DataGridViewTextBoxColumn2177.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2177.Name = "DataGridViewTextBoxColumn2177"
        Me.DataGridViewTextBoxColumn2177.Width = 50
        '
        'DataGridViewTextBoxColumn2178
        '
        Me.DataGridViewTextBoxColumn2178.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2178.Name = "DataGridViewTextBoxColumn2178"
        Me.DataGridViewTextBoxColumn2178.Width = 50
        '
        'DataGridViewCheckBoxColumn457
        '
        Me.DataGridViewCheckBoxColumn457.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn457.Name = "DataGridViewCheckBoxColumn457"
        Me.DataGridViewCheckBoxColumn457.Width = 50
        '
        'DataGridViewTextBoxColumn2179
        '
        Me.DataGridViewTextBoxColumn2179.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2179.Name = "DataGridViewTextBoxColumn2179"
        '
        'DataGridViewTextBoxColumn2180
        '
        Me.DataGridViewTextBoxColumn2180.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2180.Name = "DataGridViewTextBoxColumn2180"
        '
        'DataGridViewTextBoxColumn2181
        '
        Me.DataGridViewTextBoxColumn2181.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2181.Name = "DataGridViewTextBoxColumn2181"
        '
        'DataGridViewTextBoxColumn2182
        '
        Me.DataGridViewTextBoxColumn2182.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2182.Name = "DataGridViewTextBoxColumn2182"
        '
        'DataGridViewCheckBoxColumn458
        '
        Me.DataGridViewCheckBoxColumn458.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn458.Name = "DataGridViewCheckBoxColumn458"
        '
        'TimerClose
        '
        Me.TimerClose.Interval = 1200000
        '
        'DataGridViewTextBoxColumn1889
        '
        Me.DataGridViewTextBoxColumn1889.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1889.Name = "DataGridViewTextBoxColumn1889"
        '
        'DataGridViewTextBoxColumn1890
        '
        Me.DataGridViewTextBoxColumn1890.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn1890.Name = "DataGridViewTextBoxColumn1890"
        '
        'DataGridViewTextBoxColumn1891
        '
        Me.DataGridViewTextBoxColumn1891.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn1891.Name = "DataGridViewTextBoxColumn1891"
        '
        'DataGridViewTextBoxColumn1892
        '
        Me.DataGridViewTextBoxColumn1892.HeaderText = "SystemType"
        Me.DataGridViewTextBoxColumn1892.Name = "DataGridViewTextBoxColumn1892"
        '
        'DataGridViewTextBoxColumn1893
        '
        Me.DataGridViewTextBoxColumn1893.HeaderText = "PhisycalMemory"
        Me.DataGridViewTextBoxColumn1893.Name = "DataGridViewTextBoxColumn1893"
        '
        'DataGridViewTextBoxColumn1894
        '
        Me.DataGridViewTextBoxColumn1894.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1894.Name = "DataGridViewTextBoxColumn1894"
        '
        'DataGridViewCheckBoxColumn400
        '
        Me.DataGridViewCheckBoxColumn400.HeaderText = "SoftwareApprovedMassive"
        Me.DataGridViewCheckBoxColumn400.Name = "DataGridViewCheckBoxColumn400"
        '
        'DataGridViewTextBoxColumn1895
        '
        Me.DataGridViewTextBoxColumn1895.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn1895.Name = "DataGridViewTextBoxColumn1895"
        '
        'DataGridViewTextBoxColumn1896
        '
        Me.DataGridViewTextBoxColumn1896.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1896.Name = "DataGridViewTextBoxColumn1896"
        '
        'DataGridViewTextBoxColumn1897
        '
        Me.DataGridViewTextBoxColumn1897.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1897.Name = "DataGridViewTextBoxColumn1897"
        '
        'DataGridViewTextBoxColumn1898
        '
        Me.DataGridViewTextBoxColumn1898.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1898.Name = "DataGridViewTextBoxColumn1898"
        '
        'DataGridViewCheckBoxColumn401
        '
        Me.DataGridViewCheckBoxColumn401.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn401.Name = "DataGridViewCheckBoxColumn401"
        '
        'DataGridViewTextBoxColumn1899
        '
        Me.DataGridViewTextBoxColumn1899.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1899.Name = "DataGridViewTextBoxColumn1899"
        '
        'DataGridViewTextBoxColumn1900
        '
        Me.DataGridViewTextBoxColumn1900.HeaderText = "User"
        Me.DataGridViewTextBoxColumn1900.Name = "DataGridViewTextBoxColumn1900"
        '
        'DataGridViewTextBoxColumn1901
        '
        Me.DataGridViewTextBoxColumn1901.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn1901.Name = "DataGridViewTextBoxColumn1901"
        '
        'DataGridViewTextBoxColumn1902
        '
        Me.DataGridViewTextBoxColumn1902.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn1902.Name = "DataGridViewTextBoxColumn1902"
        '
        'DataGridViewCheckBoxColumn402
        '
        Me.DataGridViewCheckBoxColumn402.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn402.Name = "DataGridViewCheckBoxColumn402"
        '
        'DataGridViewTextBoxColumn1903
        '
        Me.DataGridViewTextBoxColumn1903.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn1903.Name = "DataGridViewTextBoxColumn1903"
        Me.DataGridViewTextBoxColumn1903.Width = 250
        '
        'DataGridViewTextBoxColumn1904
        '
        Me.DataGridViewTextBoxColumn1904.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1904.Name = "DataGridViewTextBoxColumn1904"
        Me.DataGridViewTextBoxColumn1904.Width = 150
        '
        'DataGridViewTextBoxColumn1905
        '
        Me.DataGridViewTextBoxColumn1905.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1905.Name = "DataGridViewTextBoxColumn1905"
        Me.DataGridViewTextBoxColumn1905.Width = 150
        '
        'DataGridViewTextBoxColumn1906
        '
        Me.DataGridViewTextBoxColumn1906.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1906.Name = "DataGridViewTextBoxColumn1906"
        Me.DataGridViewTextBoxColumn1906.Width = 50
        '
        'DataGridViewTextBoxColumn1907
        '
        Me.DataGridViewTextBoxColumn1907.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1907.Name = "DataGridViewTextBoxColumn1907"
        Me.DataGridViewTextBoxColumn1907.Width = 50
        '
        'DataGridViewTextBoxColumn1908
        '
        Me.DataGridViewTextBoxColumn1908.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1908.Name = "DataGridViewTextBoxColumn1908"
        Me.DataGridViewTextBoxColumn1908.Width = 50
        '
        'DataGridViewCheckBoxColumn403
        '
        Me.DataGridViewCheckBoxColumn403.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn403.Name = "DataGridViewCheckBoxColumn403"
        Me.DataGridViewCheckBoxColumn403.Width = 50
        '
        'DataGridViewTextBoxColumn1909
        '
        Me.DataGridViewTextBoxColumn1909.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1909.Name = "DataGridViewTextBoxColumn1909"
        '
        'DataGridViewTextBoxColumn1910
        '
        Me.DataGridViewTextBoxColumn1910.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1910.Name = "DataGridViewTextBoxColumn1910"
        '
        'DataGridViewTextBoxColumn1911
        '
        Me.DataGridViewTextBoxColumn1911.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1911.Name = "DataGridViewTextBoxColumn1911"
        '
        'DataGridViewTextBoxColumn1912
        '
        Me.DataGridViewTextBoxColumn1912.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1912.Name = "DataGridViewTextBoxColumn1912"
        '
        'DataGridViewCheckBoxColumn404
        '
        Me.DataGridViewCheckBoxColumn404.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn404.Name = "DataGridViewCheckBoxColumn404"
        '
        'DataGridViewTextBoxColumn2183
        '
        Me.DataGridViewTextBoxColumn2183.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2183.Name = "DataGridViewTextBoxColumn2183"
        '
        'DataGridViewTextBoxColumn2184
        '
        Me.DataGridViewTextBoxColumn2184.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn2184.Name = "DataGridViewTextBoxColumn2184"
        '
        'DataGridViewTextBoxColumn2185
        '
        Me.DataGridViewTextBoxColumn2185.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn2185.Name = "DataGridViewTextBoxColumn2185"
        '
        'DataGridViewTextBoxColumn2186
        '
        Me.DataGridViewTextBoxColumn2186.HeaderText = "SystemType"
        Me.DataGridViewTextBoxColumn2186.Name = "DataGridViewTextBoxColumn2186"
        '
        'DataGridViewTextBoxColumn2187
        '
        Me.DataGridViewTextBoxColumn2187.HeaderText = "PhisycalMemory"
        Me.DataGridViewTextBoxColumn2187.Name = "DataGridViewTextBoxColumn2187"
        '
        'DataGridViewTextBoxColumn2188
        '
        Me.DataGridViewTextBoxColumn2188.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2188.Name = "DataGridViewTextBoxColumn2188"
        '
        'DataGridViewCheckBoxColumn459
        '
        Me.DataGridViewCheckBoxColumn459.HeaderText = "SoftwareApprovedMassive"
        Me.DataGridViewCheckBoxColumn459.Name = "DataGridViewCheckBoxColumn459"
        '
        'DataGridViewTextBoxColumn2189
        '
        Me.DataGridViewTextBoxColumn2189.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn2189.Name = "DataGridViewTextBoxColumn2189"
        '
        'DataGridViewTextBoxColumn2190
        '
        Me.DataGridViewTextBoxColumn2190.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2190.Name = "DataGridViewTextBoxColumn2190"
        '
        'DataGridViewTextBoxColumn2191
        '
        Me.DataGridViewTextBoxColumn2191.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn2191.Name = "DataGridViewTextBoxColumn2191"
        '
        'DataGridViewTextBoxColumn2192
        '
        Me.DataGridViewTextBoxColumn2192.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2192.Name = "DataGridViewTextBoxColumn2192"
        '
        'DataGridViewCheckBoxColumn460
        '
        Me.DataGridViewCheckBoxColumn460.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn460.Name = "DataGridViewCheckBoxColumn460"
        '
        'DataGridViewTextBoxColumn2193
        '
        Me.DataGridViewTextBoxColumn2193.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2193.Name = "DataGridViewTextBoxColumn2193"
        '
        'DataGridViewTextBoxColumn2194
        '
        Me.DataGridViewTextBoxColumn2194.HeaderText = "User"
        Me.DataGridViewTextBoxColumn2194.Name = "DataGridViewTextBoxColumn2194"
        '
        'DataGridViewTextBoxColumn2195
        '
        Me.DataGridViewTextBoxColumn2195.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn2195.Name = "DataGridViewTextBoxColumn2195"
        '
        'DataGridViewTextBoxColumn2196
        '
        Me.DataGridViewTextBoxColumn2196.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn2196.Name = "DataGridViewTextBoxColumn2196"
        '
        'DataGridViewCheckBoxColumn461
        '
        Me.DataGridViewCheckBoxColumn461.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn461.Name = "DataGridViewCheckBoxColumn461"
        '
        'DataGridViewTextBoxColumn2197
        '
        Me.DataGridViewTextBoxColumn2197.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn2197.Name = "DataGridViewTextBoxColumn2197"
        Me.DataGridViewTextBoxColumn2197.Width = 250
        '
        'DataGridViewTextBoxColumn2198
        '
        Me.DataGridViewTextBoxColumn2198.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2198.Name = "DataGridViewTextBoxColumn2198"
        Me.DataGridViewTextBoxColumn2198.Width = 150
        '
        'DataGridViewTextBoxColumn2199
        '
        Me.DataGridViewTextBoxColumn2199.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn2199.Name = "DataGridViewTextBoxColumn2199"
        Me.DataGridViewTextBoxColumn2199.Width = 150
        '
        'DataGridViewTextBoxColumn2200
        '
        Me.DataGridViewTextBoxColumn2200.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2200.Name = "DataGridViewTextBoxColumn2200"
        Me.DataGridViewTextBoxColumn2200.Width = 50
        '
        'DataGridViewTextBoxColumn2201
        '
        Me.DataGridViewTextBoxColumn2201.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2201.Name = "DataGridViewTextBoxColumn2201"
        Me.DataGridViewTextBoxColumn2201.Width = 50
        '
        'DataGridViewTextBoxColumn2202
        '
        Me.DataGridViewTextBoxColumn2202.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2202.Name = "DataGridViewTextBoxColumn2202"
        Me.DataGridViewTextBoxColumn2202.Width = 50
        '
        'DataGridViewCheckBoxColumn462
        '
        Me.DataGridViewCheckBoxColumn462.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn462.Name = "DataGridViewCheckBoxColumn462"
        Me.DataGridViewCheckBoxColumn462.Width = 50
        '
        'DataGridViewTextBoxColumn2203
        '
        Me.DataGridViewTextBoxColumn2203.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2203.Name = "DataGridViewTextBoxColumn2203"
        '
        'DataGridViewTextBoxColumn2204
        '
        Me.DataGridViewTextBoxColumn2204.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2204.Name = "DataGridViewTextBoxColumn2204"
        '
        'DataGridViewTextBoxColumn2205
        '
        Me.DataGridViewTextBoxColumn2205.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2205.Name = "DataGridViewTextBoxColumn2205"
        '
        'DataGridViewTextBoxColumn2206
        '
        Me.DataGridViewTextBoxColumn2206.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2206.Name = "DataGridViewTextBoxColumn2206"
        '
        'DataGridViewCheckBoxColumn463
        '
        Me.DataGridViewCheckBoxColumn463.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn463.Name = "DataGridViewCheckBoxColumn463"
        '
        'DataGridViewTextBoxColumn2207
        '
        Me.DataGridViewTextBoxColumn2207.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2207.Name = "DataGridViewTextBoxColumn2207"
        '
        'DataGridViewTextBoxColumn2208
        '
        Me.DataGridViewTextBoxColumn2208.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn2208.Name = "DataGridViewTextBoxColumn2208"
        '
        'DataGridViewTextBoxColumn2209
        '
        Me.DataGridViewTextBoxColumn2209.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn2209.Name = "DataGridViewTextBoxColumn2209"
        '
        'DataGridViewTextBoxColumn2210
        '
        Me.DataGridViewTextBoxColumn2210.HeaderText = "SystemType"
        Me.DataGridViewTextBoxColumn2210.Name = "DataGridViewTextBoxColumn2210"
        '
        'DataGridViewTextBoxColumn2211
        '
        Me.DataGridViewTextBoxColumn2211.HeaderText = "PhisycalMemory"
        Me.DataGridViewTextBoxColumn2211.Name = "DataGridViewTextBoxColumn2211"
        '
        'DataGridViewTextBoxColumn2212
        '
        Me.DataGridViewTextBoxColumn2212.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2212.Name = "DataGridViewTextBoxColumn2212"
        '
        'DataGridViewCheckBoxColumn464
        '
        Me.DataGridViewCheckBoxColumn464.HeaderText = "SoftwareApprovedMassive"
        Me.DataGridViewCheckBoxColumn464.Name = "DataGridViewCheckBoxColumn464"
        '
        'DataGridViewTextBoxColumn2213
        '
        Me.DataGridViewTextBoxColumn2213.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn2213.Name = "DataGridViewTextBoxColumn2213"
        '
        'DataGridViewTextBoxColumn2214
        '
        Me.DataGridViewTextBoxColumn2214.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2214.Name = "DataGridViewTextBoxColumn2214"
        '
        'DataGridViewTextBoxColumn2215
        '
        Me.DataGridViewTextBoxColumn2215.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn2215.Name = "DataGridViewTextBoxColumn2215"
        '
        'DataGridViewTextBoxColumn2216
        '
        Me.DataGridViewTextBoxColumn2216.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2216.Name = "DataGridViewTextBoxColumn2216"
        '
        'DataGridViewCheckBoxColumn465
        '
        Me.DataGridViewCheckBoxColumn465.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn465.Name = "DataGridViewCheckBoxColumn465"
        '
        'DataGridViewTextBoxColumn2217
        '
        Me.DataGridViewTextBoxColumn2217.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2217.Name = "DataGridViewTextBoxColumn2217"
        '
        'DataGridViewTextBoxColumn2218
        '
        Me.DataGridViewTextBoxColumn2218.HeaderText = "User"
        Me.DataGridViewTextBoxColumn2218.Name = "DataGridViewTextBoxColumn2218"
        '
        'DataGridViewTextBoxColumn2219
        '
        Me.DataGridViewTextBoxColumn2219.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn2219.Name = "DataGridViewTextBoxColumn2219"
        '
        'DataGridViewTextBoxColumn2220
        '
        Me.DataGridViewTextBoxColumn2220.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn2220.Name = "DataGridViewTextBoxColumn2220"
        '
        'DataGridViewCheckBoxColumn466
        '
        Me.DataGridViewCheckBoxColumn466.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn466.Name = "DataGridViewCheckBoxColumn466"
        '
        'DataGridViewTextBoxColumn2221
        '
        Me.DataGridViewTextBoxColumn2221.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn2221.Name = "DataGridViewTextBoxColumn2221"
        Me.DataGridViewTextBoxColumn2221.Width = 250
        '
        'DataGridViewTextBoxColumn2222
        '
        Me.DataGridViewTextBoxColumn2222.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2222.Name = "DataGridViewTextBoxColumn2222"
        Me.DataGridViewTextBoxColumn2222.Width = 150
        '
        'DataGridViewTextBoxColumn2223
        '
        Me.DataGridViewTextBoxColumn2223.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn2223.Name = "DataGridViewTextBoxColumn2223"
        Me.DataGridViewTextBoxColumn2223.Width = 150
        '
        'DataGridViewTextBoxColumn2224
        '
        Me.DataGridViewTextBoxColumn2224.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2224.Name = "DataGridViewTextBoxColumn2224"
        Me.DataGridViewTextBoxColumn2224.Width = 50
        '
        'DataGridViewTextBoxColumn2225
        '
        Me.DataGridViewTextBoxColumn2225.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2225.Name = "DataGridViewTextBoxColumn2225"
        Me.DataGridViewTextBoxColumn2225.Width = 50
        '
        'DataGridViewTextBoxColumn2226
        '
        Me.DataGridViewTextBoxColumn2226.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2226.Name = "DataGridViewTextBoxColumn2226"
        Me.DataGridViewTextBoxColumn2226.Width = 50
        '
        'DataGridViewCheckBoxColumn467
        '
        Me.DataGridViewCheckBoxColumn467.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn467.Name = "DataGridViewCheckBoxColumn467"
        Me.DataGridViewCheckBoxColumn467.Width = 50
        '
        'DataGridViewTextBoxColumn2227
        '
        Me.DataGridViewTextBoxColumn2227.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2227.Name = "DataGridViewTextBoxColumn2227"
        '
        'DataGridViewTextBoxColumn2228
        '
        Me.DataGridViewTextBoxColumn2228.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2228.Name = "DataGridViewTextBoxColumn2228"
        '
        'DataGridViewTextBoxColumn2229
        '
        Me.DataGridViewTextBoxColumn2229.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2229.Name = "DataGridViewTextBoxColumn2229"
        '
        'DataGridViewTextBoxColumn2230
        '
        Me.DataGridViewTextBoxColumn2230.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2230.Name = "DataGridViewTextBoxColumn2230"
        '
        'DataGridViewCheckBoxColumn468
        '
        Me.DataGridViewCheckBoxColumn468.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn468.Name = "DataGridViewCheckBoxColumn468"
        '
        'DataGridViewTextBoxColumn2231
        '
        Me.DataGridViewTextBoxColumn2231.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2231.Name = "DataGridViewTextBoxColumn2231"
        '
        'DataGridViewTextBoxColumn2232
        '
        Me.DataGridViewTextBoxColumn2232.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn2232.Name = "DataGridViewTextBoxColumn2232"
        '
        'DataGridViewTextBoxColumn2233
        '
        Me.DataGridViewTextBoxColumn2233.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn2233.Name = "DataGridViewTextBoxColumn2233"
        '
        'DataGridViewTextBoxColumn2234
        '
        Me.DataGridViewTextBoxColumn2234.HeaderText = "SystemType"
        Me.DataGridViewTextBoxColumn2234.Name = "DataGridViewTextBoxColumn2234"
        '
        'DataGridViewTextBoxColumn2235
        '
        Me.DataGridViewTextBoxColumn2235.HeaderText = "PhisycalMemory"
        Me.DataGridViewTextBoxColumn2235.Name = "DataGridViewTextBoxColumn2235"
        '
        'DataGridViewTextBoxColumn2236
        '
        Me.DataGridViewTextBoxColumn2236.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2236.Name = "DataGridViewTextBoxColumn2236"
        '
        'DataGridViewCheckBoxColumn469
        '
        Me.DataGridViewCheckBoxColumn469.HeaderText = "SoftwareApprovedMassive"
        Me.DataGridViewCheckBoxColumn469.Name = "DataGridViewCheckBoxColumn469"
        '
        'DataGridViewTextBoxColumn2237
        '
        Me.DataGridViewTextBoxColumn2237.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn2237.Name = "DataGridViewTextBoxColumn2237"
        '
        'DataGridViewTextBoxColumn2238
        '
        Me.DataGridViewTextBoxColumn2238.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2238.Name = "DataGridViewTextBoxColumn2238"
        '
        'DataGridViewTextBoxColumn2239
        '
        Me.DataGridViewTextBoxColumn2239.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn2239.Name = "DataGridViewTextBoxColumn2239"
        '
        'DataGridViewTextBoxColumn2240
        '
        Me.DataGridViewTextBoxColumn2240.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2240.Name = "DataGridViewTextBoxColumn2240"
        '
        'DataGridViewCheckBoxColumn470
        '
        Me.DataGridViewCheckBoxColumn470.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn470.Name = "DataGridViewCheckBoxColumn470"
        '
        'DataGridViewTextBoxColumn2241
        '
        Me.DataGridViewTextBoxColumn2241.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2241.Name = "DataGridViewTextBoxColumn2241"
        '
        'DataGridViewTextBoxColumn2242
        '
        Me.DataGridViewTextBoxColumn2242.HeaderText = "User"
        Me.DataGridViewTextBoxColumn2242.Name = "DataGridViewTextBoxColumn2242"
        '
        'DataGridViewTextBoxColumn2243
        '
        Me.DataGridViewTextBoxColumn2243.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn2243.Name = "DataGridViewTextBoxColumn2243"
        '
        'DataGridViewTextBoxColumn2244
        '
        Me.DataGridViewTextBoxColumn2244.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn2244.Name = "DataGridViewTextBoxColumn2244"
        '
        'DataGridViewCheckBoxColumn471
        '
        Me.DataGridViewCheckBoxColumn471.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn471.Name = "DataGridViewCheckBoxColumn471"
        '
        'DataGridViewTextBoxColumn2245
        '
        Me.DataGridViewTextBoxColumn2245.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn2245.Name = "DataGridViewTextBoxColumn2245"
        Me.DataGridViewTextBoxColumn2245.Width = 250
        '
        'DataGridViewTextBoxColumn2246
        '
        Me.DataGridViewTextBoxColumn2246.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2246.Name = "DataGridViewTextBoxColumn2246"
        Me.DataGridViewTextBoxColumn2246.Width = 150
        '
        'DataGridViewTextBoxColumn2247
        '
        Me.DataGridViewTextBoxColumn2247.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn2247.Name = "DataGridViewTextBoxColumn2247"
        Me.DataGridViewTextBoxColumn2247.Width = 150
        '
        'DataGridViewTextBoxColumn2248
        '
        Me.DataGridViewTextBoxColumn2248.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2248.Name = "DataGridViewTextBoxColumn2248"
        Me.DataGridViewTextBoxColumn2248.Width = 50
        '
        'DataGridViewTextBoxColumn2249
        '
        Me.DataGridViewTextBoxColumn2249.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2249.Name = "DataGridViewTextBoxColumn2249"
        Me.DataGridViewTextBoxColumn2249.Width = 50
        '
        'DataGridViewTextBoxColumn2250
        '
        Me.DataGridViewTextBoxColumn2250.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2250.Name = "DataGridViewTextBoxColumn2250"
        Me.DataGridViewTextBoxColumn2250.Width = 50
        '
        'DataGridViewCheckBoxColumn472
        '
        Me.DataGridViewCheckBoxColumn472.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn472.Name = "DataGridViewCheckBoxColumn472"
        Me.DataGridViewCheckBoxColumn472.Width = 50
        '
        'DataGridViewTextBoxColumn2251
        '
        Me.DataGridViewTextBoxColumn2251.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2251.Name = "DataGridViewTextBoxColumn2251"
        '
        'DataGridViewTextBoxColumn2252
        '
        Me.DataGridViewTextBoxColumn2252.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2252.Name = "DataGridViewTextBoxColumn2252"
        '
        'DataGridViewTextBoxColumn2253
        '
        Me.DataGridViewTextBoxColumn2253.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2253.Name = "DataGridViewTextBoxColumn2253"
        '
        'DataGridViewTextBoxColumn2254
        '
        Me.DataGridViewTextBoxColumn2254.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2254.Name = "DataGridViewTextBoxColumn2254"
        '
        'DataGridViewCheckBoxColumn473
        '
        Me.DataGridViewCheckBoxColumn473.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn473.Name = "DataGridViewCheckBoxColumn473"
        '
        'DataGridViewTextBoxColumn2279
        '
        Me.DataGridViewTextBoxColumn2279.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn2279.Name = "DataGridViewTextBoxColumn2279"
        Me.DataGridViewTextBoxColumn2279.Width = 250
        '
        'DataGridViewTextBoxColumn2280
        '
        Me.DataGridViewTextBoxColumn2280.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2280.Name = "DataGridViewTextBoxColumn2280"
        Me.DataGridViewTextBoxColumn2280.Width = 150
        '
        'DataGridViewTextBoxColumn2281
        '
        Me.DataGridViewTextBoxColumn2281.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn2281.Name = "DataGridViewTextBoxColumn2281"
        Me.DataGridViewTextBoxColumn2281.Width = 150
        '
        'DataGridViewTextBoxColumn2282
        '
        Me.DataGridViewTextBoxColumn2282.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2282.Name = "DataGridViewTextBoxColumn2282"
        Me.DataGridViewTextBoxColumn2282.Width = 50
        '
        'DataGridViewTextBoxColumn2283
        '
        Me.DataGridViewTextBoxColumn2283.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2283.Name = "DataGridViewTextBoxColumn2283"
        Me.DataGridViewTextBoxColumn2283.Width = 50
        '
        'DataGridViewTextBoxColumn2284
        '
        Me.DataGridViewTextBoxColumn2284.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2284.Name = "DataGridViewTextBoxColumn2284"
        Me.DataGridViewTextBoxColumn2284.Width = 50
        '
        'DataGridViewCheckBoxColumn479
        '
        Me.DataGridViewCheckBoxColumn479.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn479.Name = "DataGridViewCheckBoxColumn479"
        Me.DataGridViewCheckBoxColumn479.Width = 50
        '
        'DataGridViewTextBoxColumn2285
        '
        Me.DataGridViewTextBoxColumn2285.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2285.Name = "DataGridViewTextBoxColumn2285"
        '
        'DataGridViewTextBoxColumn2286
        '
        Me.DataGridViewTextBoxColumn2286.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2286.Name = "DataGridViewTextBoxColumn2286"
        '
        'DataGridViewTextBoxColumn2287
        '
        Me.DataGridViewTextBoxColumn2287.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2287.Name = "DataGridViewTextBoxColumn2287"
        '
        'DataGridViewTextBoxColumn2288
        '
        Me.DataGridViewTextBoxColumn2288.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2288.Name = "DataGridViewTextBoxColumn2288"
        '
        'DataGridViewCheckBoxColumn480
        '
        Me.DataGridViewCheckBoxColumn480.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn480.Name = "DataGridViewCheckBoxColumn480"
        '
        'DataGridViewTextBoxColumn2289
        '
        Me.DataGridViewTextBoxColumn2289.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn2289.Name = "DataGridViewTextBoxColumn2289"
        Me.DataGridViewTextBoxColumn2289.Width = 250
        '
        'DataGridViewTextBoxColumn2290
        '
        Me.DataGridViewTextBoxColumn2290.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2290.Name = "DataGridViewTextBoxColumn2290"
        Me.DataGridViewTextBoxColumn2290.Width = 150
        '
        'DataGridViewTextBoxColumn2291
        '
        Me.DataGridViewTextBoxColumn2291.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn2291.Name = "DataGridViewTextBoxColumn2291"
        Me.DataGridViewTextBoxColumn2291.Width = 150
        '
        'DataGridViewTextBoxColumn2292
        '
        Me.DataGridViewTextBoxColumn2292.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2292.Name = "DataGridViewTextBoxColumn2292"
        Me.DataGridViewTextBoxColumn2292.Width = 50
        '
        'DataGridViewTextBoxColumn2293
        '
        Me.DataGridViewTextBoxColumn2293.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2293.Name = "DataGridViewTextBoxColumn2293"
        Me.DataGridViewTextBoxColumn2293.Width = 50
        '
        'DataGridViewTextBoxColumn2294
        '
        Me.DataGridViewTextBoxColumn2294.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2294.Name = "DataGridViewTextBoxColumn2294"
        Me.DataGridViewTextBoxColumn2294.Width = 50
        '
        'DataGridViewCheckBoxColumn481
        '
        Me.DataGridViewCheckBoxColumn481.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn481.Name = "DataGridViewCheckBoxColumn481"
        Me.DataGridViewCheckBoxColumn481.Width = 50
        '
        'DataGridViewTextBoxColumn2295
        '
        Me.DataGridViewTextBoxColumn2295.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2295.Name = "DataGridViewTextBoxColumn2295"
        '
        'DataGridViewTextBoxColumn2296
        '
        Me.DataGridViewTextBoxColumn2296.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2296.Name = "DataGridViewTextBoxColumn2296"
        '
        'DataGridViewTextBoxColumn2297
        '
        Me.DataGridViewTextBoxColumn2297.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2297.Name = "DataGridViewTextBoxColumn2297"
        '
        'DataGridViewTextBoxColumn2298
        '
        Me.DataGridViewTextBoxColumn2298.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2298.Name = "DataGridViewTextBoxColumn2298"
        '
        'DataGridViewCheckBoxColumn482
        '
        Me.DataGridViewCheckBoxColumn482.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn482.Name = "DataGridViewCheckBoxColumn482"
        '
        'DataGridViewTextBoxColumn2299
        '
        Me.DataGridViewTextBoxColumn2299.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn2299.Name = "DataGridViewTextBoxColumn2299"
        Me.DataGridViewTextBoxColumn2299.Width = 250
        '
        'DataGridViewTextBoxColumn2300
        '
        Me.DataGridViewTextBoxColumn2300.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2300.Name = "DataGridViewTextBoxColumn2300"
        Me.DataGridViewTextBoxColumn2300.Width = 150
        '
        'DataGridViewTextBoxColumn2301
        '
        Me.DataGridViewTextBoxColumn2301.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn2301.Name = "DataGridViewTextBoxColumn2301"
        Me.DataGridViewTextBoxColumn2301.Width = 150
        '
        'DataGridViewTextBoxColumn2302
        '
        Me.DataGridViewTextBoxColumn2302.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2302.Name = "DataGridViewTextBoxColumn2302"
        Me.DataGridViewTextBoxColumn2302.Width = 50
        '
        'DataGridViewTextBoxColumn2303
        '
        Me.DataGridViewTextBoxColumn2303.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2303.Name = "DataGridViewTextBoxColumn2303"
        Me.DataGridViewTextBoxColumn2303.Width = 50
        '
        'DataGridViewTextBoxColumn2304
        '
        Me.DataGridViewTextBoxColumn2304.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2304.Name = "DataGridViewTextBoxColumn2304"
        Me.DataGridViewTextBoxColumn2304.Width = 50
        '
        'DataGridViewCheckBoxColumn483
        '
        Me.DataGridViewCheckBoxColumn483.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn483.Name = "DataGridViewCheckBoxColumn483"
        Me.DataGridViewCheckBoxColumn483.Width = 50
        '
        'DataGridViewTextBoxColumn2305
        '
        Me.DataGridViewTextBoxColumn2305.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2305.Name = "DataGridViewTextBoxColumn2305"
        '
        'DataGridViewTextBoxColumn2306
        '
        Me.DataGridViewTextBoxColumn2306.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2306.Name = "DataGridViewTextBoxColumn2306"
        '
        'DataGridViewTextBoxColumn2307
        '
        Me.DataGridViewTextBoxColumn2307.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2307.Name = "DataGridViewTextBoxColumn2307"
        '
        'DataGridViewTextBoxColumn2308
        '
        Me.DataGridViewTextBoxColumn2308.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2308.Name = "DataGridViewTextBoxColumn2308"
        '
        'DataGridViewCheckBoxColumn484
        '
        Me.DataGridViewCheckBoxColumn484.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn484.Name = "DataGridViewCheckBoxColumn484"
        '
        'DataGridViewTextBoxColumn2309
        '
        Me.DataGridViewTextBoxColumn2309.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn2309.Name = "DataGridViewTextBoxColumn2309"
        Me.DataGridViewTextBoxColumn2309.Width = 250
        '
        'DataGridViewTextBoxColumn2310
        '
        Me.DataGridViewTextBoxColumn2310.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2310.Name = "DataGridViewTextBoxColumn2310"
        Me.DataGridViewTextBoxColumn2310.Width = 150
        '
        'DataGridViewTextBoxColumn2311
        '
        Me.DataGridViewTextBoxColumn2311.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn2311.Name = "DataGridViewTextBoxColumn2311"
        Me.DataGridViewTextBoxColumn2311.Width = 150
        '
        'DataGridViewTextBoxColumn2312
        '
        Me.DataGridViewTextBoxColumn2312.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2312.Name = "DataGridViewTextBoxColumn2312"
        Me.DataGridViewTextBoxColumn2312.Width = 50
        '
        'DataGridViewTextBoxColumn2313
        '
        Me.DataGridViewTextBoxColumn2313.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2313.Name = "DataGridViewTextBoxColumn2313"
        Me.DataGridViewTextBoxColumn2313.Width = 50
        '
        'DataGridViewTextBoxColumn2314
        '
        Me.DataGridViewTextBoxColumn2314.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2314.Name = "DataGridViewTextBoxColumn2314"
        Me.DataGridViewTextBoxColumn2314.Width = 50
        '
        'DataGridViewCheckBoxColumn485
        '
        Me.DataGridViewCheckBoxColumn485.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn485.Name = "DataGridViewCheckBoxColumn485"
        Me.DataGridViewCheckBoxColumn485.Width = 50
        '
        'DataGridViewTextBoxColumn2315
        '
        Me.DataGridViewTextBoxColumn2315.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2315.Name = "DataGridViewTextBoxColumn2315"
        '
        'DataGridViewTextBoxColumn2316
        '
        Me.DataGridViewTextBoxColumn2316.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2316.Name = "DataGridViewTextBoxColumn2316"
        '
        'DataGridViewTextBoxColumn2317
        '
        Me.DataGridViewTextBoxColumn2317.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2317.Name = "DataGridViewTextBoxColumn2317"
        '
        'DataGridViewTextBoxColumn2318
        '
        Me.DataGridViewTextBoxColumn2318.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2318.Name = "DataGridViewTextBoxColumn2318"
        '
        'DataGridViewCheckBoxColumn486
        '
        Me.DataGridViewCheckBoxColumn486.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn486.Name = "DataGridViewCheckBoxColumn486"
        '
        'DataGridViewTextBoxColumn2319
        '
        Me.DataGridViewTextBoxColumn2319.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn2319.Name = "DataGridViewTextBoxColumn2319"
        Me.DataGridViewTextBoxColumn2319.Width = 250
        '
        'DataGridViewTextBoxColumn2320
        '
        Me.DataGridViewTextBoxColumn2320.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2320.Name = "DataGridViewTextBoxColumn2320"
        Me.DataGridViewTextBoxColumn2320.Width = 150
        '
        'DataGridViewTextBoxColumn2321
        '
        Me.DataGridViewTextBoxColumn2321.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn2321.Name = "DataGridViewTextBoxColumn2321"
        Me.DataGridViewTextBoxColumn2321.Width = 150
        '
        'DataGridViewTextBoxColumn2322
        '
        Me.DataGridViewTextBoxColumn2322.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2322.Name = "DataGridViewTextBoxColumn2322"
        Me.DataGridViewTextBoxColumn2322.Width = 50
        '
        'DataGridViewTextBoxColumn2323
        '
        Me.DataGridViewTextBoxColumn2323.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2323.Name = "DataGridViewTextBoxColumn2323"
        Me.DataGridViewTextBoxColumn2323.Width = 50
        '
        'DataGridViewTextBoxColumn2324
        '
        Me.DataGridViewTextBoxColumn2324.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2324.Name = "DataGridViewTextBoxColumn2324"
        Me.DataGridViewTextBoxColumn2324.Width = 50
        '
        'DataGridViewCheckBoxColumn487
        '
        Me.DataGridViewCheckBoxColumn487.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn487.Name = "DataGridViewCheckBoxColumn487"
        Me.DataGridViewCheckBoxColumn487.Width = 50
        '
        'DataGridViewTextBoxColumn2325
        '
        Me.DataGridViewTextBoxColumn2325.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2325.Name = "DataGridViewTextBoxColumn2325"
        '
        'DataGridViewTextBoxColumn2326
        '
        Me.DataGridViewTextBoxColumn2326.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2326.Name = "DataGridViewTextBoxColumn2326"
        '
        'DataGridViewTextBoxColumn2327
        '
        Me.DataGridViewTextBoxColumn2327.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2327.Name = "DataGridViewTextBoxColumn2327"
        '
        'DataGridViewTextBoxColumn2328
        '
        Me.DataGridViewTextBoxColumn2328.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2328.Name = "DataGridViewTextBoxColumn2328"
        '
        'DataGridViewCheckBoxColumn488
        '
        Me.DataGridViewCheckBoxColumn488.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn488.Name = "DataGridViewCheckBoxColumn488"
        '
        'DataGridViewTextBoxColumn2329
        '
        Me.DataGridViewTextBoxColumn2329.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn2329.Name = "DataGridViewTextBoxColumn2329"
        Me.DataGridViewTextBoxColumn2329.Width = 250
        '
        'DataGridViewTextBoxColumn2330
        '
        Me.DataGridViewTextBoxColumn2330.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2330.Name = "DataGridViewTextBoxColumn2330"
        Me.DataGridViewTextBoxColumn2330.Width = 150
        '
        'DataGridViewTextBoxColumn2331
        '
        Me.DataGridViewTextBoxColumn2331.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn2331.Name = "DataGridViewTextBoxColumn2331"
        Me.DataGridViewTextBoxColumn2331.Width = 150
        '
        'DataGridViewTextBoxColumn2332
        '
        Me.DataGridViewTextBoxColumn2332.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2332.Name = "DataGridViewTextBoxColumn2332"
        Me.DataGridViewTextBoxColumn2332.Width = 50
        '
        'DataGridViewTextBoxColumn2333
        '
        Me.DataGridViewTextBoxColumn2333.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2333.Name = "DataGridViewTextBoxColumn2333"
        Me.DataGridViewTextBoxColumn2333.Width = 50
        '
        'DataGridViewTextBoxColumn2334
        '
        Me.DataGridViewTextBoxColumn2334.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2334.Name = "DataGridViewTextBoxColumn2334"
        Me.DataGridViewTextBoxColumn2334.Width = 50
        '
        'DataGridViewCheckBoxColumn489
        '
        Me.DataGridViewCheckBoxColumn489.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn489.Name = "DataGridViewCheckBoxColumn489"
        Me.DataGridViewCheckBoxColumn489.Width = 50
        '
        'DataGridViewTextBoxColumn2335
        '
        Me.DataGridViewTextBoxColumn2335.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2335.Name = "DataGridViewTextBoxColumn2335"
        '
        'DataGridViewTextBoxColumn2336
        '
        Me.DataGridViewTextBoxColumn2336.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2336.Name = "DataGridViewTextBoxColumn2336"
        '
        'DataGridViewTextBoxColumn2337
        '
        Me.DataGridViewTextBoxColumn2337.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2337.Name = "DataGridViewTextBoxColumn2337"
        '
        'DataGridViewTextBoxColumn2338
        '
        Me.DataGridViewTextBoxColumn2338.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2338.Name = "DataGridViewTextBoxColumn2338"
        '
        'DataGridViewCheckBoxColumn490
        '
        Me.DataGridViewCheckBoxColumn490.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn490.Name = "DataGridViewCheckBoxColumn490"
        '
        'DataGridViewTextBoxColumn2339
        '
        Me.DataGridViewTextBoxColumn2339.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn2339.Name = "DataGridViewTextBoxColumn2339"
        Me.DataGridViewTextBoxColumn2339.Width = 250
        '
        'DataGridViewTextBoxColumn2340
        '
        Me.DataGridViewTextBoxColumn2340.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2340.Name = "DataGridViewTextBoxColumn2340"
        Me.DataGridViewTextBoxColumn2340.Width = 150
        '
        'DataGridViewTextBoxColumn2341
        '
        Me.DataGridViewTextBoxColumn2341.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn2341.Name = "DataGridViewTextBoxColumn2341"
        Me.DataGridViewTextBoxColumn2341.Width = 150
        '
        'DataGridViewTextBoxColumn2342
        '
        Me.DataGridViewTextBoxColumn2342.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2342.Name = "DataGridViewTextBoxColumn2342"
        Me.DataGridViewTextBoxColumn2342.Width = 50
        '
        'DataGridViewTextBoxColumn2343
        '
        Me.DataGridViewTextBoxColumn2343.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2343.Name = "DataGridViewTextBoxColumn2343"
        Me.DataGridViewTextBoxColumn2343.Width = 50
        '
        'DataGridViewTextBoxColumn2344
        '
        Me.DataGridViewTextBoxColumn2344.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2344.Name = "DataGridViewTextBoxColumn2344"
        Me.DataGridViewTextBoxColumn2344.Width = 50
        '
        'DataGridViewCheckBoxColumn491
        '
        Me.DataGridViewCheckBoxColumn491.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn491.Name = "DataGridViewCheckBoxColumn491"
        Me.DataGridViewCheckBoxColumn491.Width = 50
        '
        'DataGridViewTextBoxColumn2345
        '
        Me.DataGridViewTextBoxColumn2345.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2345.Name = "DataGridViewTextBoxColumn2345"
        '
        'DataGridViewTextBoxColumn2346
        '
        Me.DataGridViewTextBoxColumn2346.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2346.Name = "DataGridViewTextBoxColumn2346"
        '
        'DataGridViewTextBoxColumn2347
        '
        Me.DataGridViewTextBoxColumn2347.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2347.Name = "DataGridViewTextBoxColumn2347"
        '
        'DataGridViewTextBoxColumn2348
        '
        Me.DataGridViewTextBoxColumn2348.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2348.Name = "DataGridViewTextBoxColumn2348"
        '
        'DataGridViewCheckBoxColumn492
        '
        Me.DataGridViewCheckBoxColumn492.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn492.Name = "DataGridViewCheckBoxColumn492"
        '
        'Test_Port
        '
        Me.Test_Port.Interval = 120000
        '
        'DataGridViewTextBoxColumn2349
        '
        Me.DataGridViewTextBoxColumn2349.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn2349.Name = "DataGridViewTextBoxColumn2349"
        Me.DataGridViewTextBoxColumn2349.Width = 250
        '
        'DataGridViewTextBoxColumn2350
        '
        Me.DataGridViewTextBoxColumn2350.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2350.Name = "DataGridViewTextBoxColumn2350"
        Me.DataGridViewTextBoxColumn2350.Width = 150
        '
        'DataGridViewTextBoxColumn2351
        '
        Me.DataGridViewTextBoxColumn2351.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn2351.Name = "DataGridViewTextBoxColumn2351"
        Me.DataGridViewTextBoxColumn2351.Width = 150
        '
        'DataGridViewTextBoxColumn2352
        '
        Me.DataGridViewTextBoxColumn2352.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2352.Name = "DataGridViewTextBoxColumn2352"
        Me.DataGridViewTextBoxColumn2352.Width = 50
        '
        'DataGridViewTextBoxColumn2353
        '
        Me.DataGridViewTextBoxColumn2353.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2353.Name = "DataGridViewTextBoxColumn2353"
        Me.DataGridViewTextBoxColumn2353.Width = 50
        '
        'DataGridViewTextBoxColumn2354
        '
        Me.DataGridViewTextBoxColumn2354.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2354.Name = "DataGridViewTextBoxColumn2354"
        Me.DataGridViewTextBoxColumn2354.Width = 50
        '
        'DataGridViewCheckBoxColumn493
        '
        Me.DataGridViewCheckBoxColumn493.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn493.Name = "DataGridViewCheckBoxColumn493"
        Me.DataGridViewCheckBoxColumn493.Width = 50
        '
        'DataGridViewTextBoxColumn2355
        '
        Me.DataGridViewTextBoxColumn2355.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2355.Name = "DataGridViewTextBoxColumn2355"
        '
        'DataGridViewTextBoxColumn2356
        '
        Me.DataGridViewTextBoxColumn2356.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2356.Name = "DataGridViewTextBoxColumn2356"
        '
        'DataGridViewTextBoxColumn2357
        '
        Me.DataGridViewTextBoxColumn2357.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2357.Name = "DataGridViewTextBoxColumn2357"
        '
        'DataGridViewTextBoxColumn2358
        '
        Me.DataGridViewTextBoxColumn2358.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2358.Name = "DataGridViewTextBoxColumn2358"
        '
        'DataGridViewCheckBoxColumn494
        '
        Me.DataGridViewCheckBoxColumn494.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn494.Name = "DataGridViewCheckBoxColumn494"
        '
        'DataGridViewTextBoxColumn2359
        '
        Me.DataGridViewTextBoxColumn2359.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn2359.Name = "DataGridViewTextBoxColumn2359"
        Me.DataGridViewTextBoxColumn2359.Width = 250
        '
        'DataGridViewTextBoxColumn2360
        '
        Me.DataGridViewTextBoxColumn2360.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2360.Name = "DataGridViewTextBoxColumn2360"
        Me.DataGridViewTextBoxColumn2360.Width = 150
        '
        'DataGridViewTextBoxColumn2361
        '
        Me.DataGridViewTextBoxColumn2361.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn2361.Name = "DataGridViewTextBoxColumn2361"
        Me.DataGridViewTextBoxColumn2361.Width = 150
        '
        'DataGridViewTextBoxColumn2362
        '
        Me.DataGridViewTextBoxColumn2362.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2362.Name = "DataGridViewTextBoxColumn2362"
        Me.DataGridViewTextBoxColumn2362.Width = 50
        '
        'DataGridViewTextBoxColumn2363
        '
        Me.DataGridViewTextBoxColumn2363.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2363.Name = "DataGridViewTextBoxColumn2363"
        Me.DataGridViewTextBoxColumn2363.Width = 50
        '
        'DataGridViewTextBoxColumn2364
        '
        Me.DataGridViewTextBoxColumn2364.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2364.Name = "DataGridViewTextBoxColumn2364"
        Me.DataGridViewTextBoxColumn2364.Width = 50
        '
        'DataGridViewCheckBoxColumn495
        '
        Me.DataGridViewCheckBoxColumn495.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn495.Name = "DataGridViewCheckBoxColumn495"
        Me.DataGridViewCheckBoxColumn495.Width = 50
        '
        'DataGridViewTextBoxColumn2365
        '
        Me.DataGridViewTextBoxColumn2365.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2365.Name = "DataGridViewTextBoxColumn2365"
        '
        'DataGridViewTextBoxColumn2366
        '
        Me.DataGridViewTextBoxColumn2366.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2366.Name = "DataGridViewTextBoxColumn2366"
        '
        'DataGridViewTextBoxColumn2367
        '
        Me.DataGridViewTextBoxColumn2367.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2367.Name = "DataGridViewTextBoxColumn2367"
        '
        'DataGridViewTextBoxColumn2368
        '
        Me.DataGridViewTextBoxColumn2368.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2368.Name = "DataGridViewTextBoxColumn2368"
        '
        'DataGridViewCheckBoxColumn496
        '
        Me.DataGridViewCheckBoxColumn496.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn496.Name = "DataGridViewCheckBoxColumn496"
        '
        'DataGridViewTextBoxColumn2369
        '
        Me.DataGridViewTextBoxColumn2369.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn2369.Name = "DataGridViewTextBoxColumn2369"
        Me.DataGridViewTextBoxColumn2369.Width = 250
        '
        'DataGridViewTextBoxColumn2370
        '
        Me.DataGridViewTextBoxColumn2370.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2370.Name = "DataGridViewTextBoxColumn2370"
        Me.DataGridViewTextBoxColumn2370.Width = 150
        '
        'DataGridViewTextBoxColumn2371
        '
        Me.DataGridViewTextBoxColumn2371.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn2371.Name = "DataGridViewTextBoxColumn2371"
        Me.DataGridViewTextBoxColumn2371.Width = 150
        '
        'DataGridViewTextBoxColumn2372
        '
        Me.DataGridViewTextBoxColumn2372.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2372.Name = "DataGridViewTextBoxColumn2372"
        Me.DataGridViewTextBoxColumn2372.Width = 50
        '
        'DataGridViewTextBoxColumn2373
        '
        Me.DataGridViewTextBoxColumn2373.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2373.Name = "DataGridViewTextBoxColumn2373"
        Me.DataGridViewTextBoxColumn2373.Width = 50
        '
        'DataGridViewTextBoxColumn2374
        '
        Me.DataGridViewTextBoxColumn2374.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2374.Name = "DataGridViewTextBoxColumn2374"

    End Sub

End Class
