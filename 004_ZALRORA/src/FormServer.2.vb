Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Runtime.Serialization.Formatters.Binary
Imports ZALRORA.SharedClass
Imports System.Math
Imports System.Threading
Imports System.Security.Cryptography
Imports System.Convert
Imports System.Net.Mail

Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        '
        'DataGridViewTextBoxColumn1084
        '
        Me.DataGridViewTextBoxColumn1084.Name = "DataGridViewTextBoxColumn1084"
        '
        'DataGridViewTextBoxColumn1085
        '
        Me.DataGridViewTextBoxColumn1085.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn1085.Name = "DataGridViewTextBoxColumn1085"
        '
        'DataGridViewTextBoxColumn1086
        '
        Me.DataGridViewTextBoxColumn1086.HeaderText = "SystemType"
        Me.DataGridViewTextBoxColumn1086.Name = "DataGridViewTextBoxColumn1086"
        '
        'DataGridViewTextBoxColumn1087
        '
        Me.DataGridViewTextBoxColumn1087.HeaderText = "PhisycalMemory"
        Me.DataGridViewTextBoxColumn1087.Name = "DataGridViewTextBoxColumn1087"
        '
        'DataGridViewTextBoxColumn1088
        '
        Me.DataGridViewTextBoxColumn1088.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1088.Name = "DataGridViewTextBoxColumn1088"
        '
        'DataGridViewCheckBoxColumn222
        '
        Me.DataGridViewCheckBoxColumn222.HeaderText = "MassiveApprovedSoftware"
        Me.DataGridViewCheckBoxColumn222.Name = "DataGridViewCheckBoxColumn222"
        '
        'DataGridViewTextBoxColumn1089
        '
        Me.DataGridViewTextBoxColumn1089.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn1089.Name = "DataGridViewTextBoxColumn1089"
        '
        'DataGridViewTextBoxColumn1090
        '
        Me.DataGridViewTextBoxColumn1090.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1090.Name = "DataGridViewTextBoxColumn1090"
        '
        'DataGridViewTextBoxColumn1091
        '
        Me.DataGridViewTextBoxColumn1091.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1091.Name = "DataGridViewTextBoxColumn1091"
        '
        'DataGridViewTextBoxColumn1092
        '
        Me.DataGridViewTextBoxColumn1092.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1092.Name = "DataGridViewTextBoxColumn1092"
        '
        'DataGridViewCheckBoxColumn223
        '
        Me.DataGridViewCheckBoxColumn223.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn223.Name = "DataGridViewCheckBoxColumn223"
        '
        'DataGridViewTextBoxColumn1093
        '
        Me.DataGridViewTextBoxColumn1093.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1093.Name = "DataGridViewTextBoxColumn1093"
        '
        'DataGridViewTextBoxColumn1094
        '
        Me.DataGridViewTextBoxColumn1094.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn1094.Name = "DataGridViewTextBoxColumn1094"
        '
        'DataGridViewTextBoxColumn1095
        '
        Me.DataGridViewTextBoxColumn1095.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn1095.Name = "DataGridViewTextBoxColumn1095"
        '
        'DataGridViewCheckBoxColumn224
        '
        Me.DataGridViewCheckBoxColumn224.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn224.Name = "DataGridViewCheckBoxColumn224"
        '
        'DataGridViewTextBoxColumn1096
        '
        Me.DataGridViewTextBoxColumn1096.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn1096.Name = "DataGridViewTextBoxColumn1096"
        Me.DataGridViewTextBoxColumn1096.Width = 250
        '
        'DataGridViewTextBoxColumn1097
        '
        Me.DataGridViewTextBoxColumn1097.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1097.Name = "DataGridViewTextBoxColumn1097"
        Me.DataGridViewTextBoxColumn1097.Width = 150
        '
        'DataGridViewTextBoxColumn1098
        '
        Me.DataGridViewTextBoxColumn1098.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1098.Name = "DataGridViewTextBoxColumn1098"
        Me.DataGridViewTextBoxColumn1098.Width = 150
        '
        'DataGridViewTextBoxColumn1099
        '
        Me.DataGridViewTextBoxColumn1099.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1099.Name = "DataGridViewTextBoxColumn1099"
        Me.DataGridViewTextBoxColumn1099.Width = 50
        '
        'DataGridViewTextBoxColumn1100
        '
        Me.DataGridViewTextBoxColumn1100.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1100.Name = "DataGridViewTextBoxColumn1100"
        Me.DataGridViewTextBoxColumn1100.Width = 50
        '
        'DataGridViewTextBoxColumn1101
        '
        Me.DataGridViewTextBoxColumn1101.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1101.Name = "DataGridViewTextBoxColumn1101"
        Me.DataGridViewTextBoxColumn1101.Width = 50
        '
        'DataGridViewCheckBoxColumn225
        '
        Me.DataGridViewCheckBoxColumn225.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn225.Name = "DataGridViewCheckBoxColumn225"
        Me.DataGridViewCheckBoxColumn225.Width = 50
        '
        'DataGridViewTextBoxColumn1102
        '
        Me.DataGridViewTextBoxColumn1102.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1102.Name = "DataGridViewTextBoxColumn1102"
        '
        'DataGridViewTextBoxColumn1103
        '
        Me.DataGridViewTextBoxColumn1103.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1103.Name = "DataGridViewTextBoxColumn1103"
        '
        'DataGridViewTextBoxColumn1104
        '
        Me.DataGridViewTextBoxColumn1104.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1104.Name = "DataGridViewTextBoxColumn1104"
        '
        'DataGridViewTextBoxColumn1105
        '
        Me.DataGridViewTextBoxColumn1105.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1105.Name = "DataGridViewTextBoxColumn1105"
        '
        'DataGridViewCheckBoxColumn226
        '
        Me.DataGridViewCheckBoxColumn226.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn226.Name = "DataGridViewCheckBoxColumn226"
        '
        'DataGridViewTextBoxColumn1296
        '
        Me.DataGridViewTextBoxColumn1296.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1296.Name = "DataGridViewTextBoxColumn1296"
        Me.DataGridViewTextBoxColumn1296.Width = 50
        '
        'DataGridViewTextBoxColumn1297
        '
        Me.DataGridViewTextBoxColumn1297.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1297.Name = "DataGridViewTextBoxColumn1297"
        '
        'DataGridViewTextBoxColumn1298
        '
        Me.DataGridViewTextBoxColumn1298.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1298.Name = "DataGridViewTextBoxColumn1298"
        '
        'DataGridViewTextBoxColumn1299
        '
        Me.DataGridViewTextBoxColumn1299.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1299.Name = "DataGridViewTextBoxColumn1299"
        '
        'DataGridViewTextBoxColumn1300
        '
        Me.DataGridViewTextBoxColumn1300.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1300.Name = "DataGridViewTextBoxColumn1300"
        '
        'DataGridViewCheckBoxColumn269
        '
        Me.DataGridViewCheckBoxColumn269.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn269.Name = "DataGridViewCheckBoxColumn269"
        '
        'DataGridViewTextBoxColumn1301
        '
        Me.DataGridViewTextBoxColumn1301.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1301.Name = "DataGridViewTextBoxColumn1301"
        Me.DataGridViewTextBoxColumn1301.Width = 50
        '
        'DataGridViewTextBoxColumn1302
        '
        Me.DataGridViewTextBoxColumn1302.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1302.Name = "DataGridViewTextBoxColumn1302"
        '
        'DataGridViewTextBoxColumn1303
        '
        Me.DataGridViewTextBoxColumn1303.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1303.Name = "DataGridViewTextBoxColumn1303"
        '
        'DataGridViewTextBoxColumn1304
        '
        Me.DataGridViewTextBoxColumn1304.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1304.Name = "DataGridViewTextBoxColumn1304"
        '
        'DataGridViewTextBoxColumn1305
        '
        Me.DataGridViewTextBoxColumn1305.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1305.Name = "DataGridViewTextBoxColumn1305"
        '
        'DataGridViewCheckBoxColumn270
        '
        Me.DataGridViewCheckBoxColumn270.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn270.Name = "DataGridViewCheckBoxColumn270"
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 60000
        '
        'DataGridViewTextBoxColumn1259
        '
        Me.DataGridViewTextBoxColumn1259.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1259.Name = "DataGridViewTextBoxColumn1259"
        '
        'DataGridViewTextBoxColumn1260
        '
        Me.DataGridViewTextBoxColumn1260.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn1260.Name = "DataGridViewTextBoxColumn1260"
        '
        'DataGridViewTextBoxColumn1261
        '
        Me.DataGridViewTextBoxColumn1261.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn1261.Name = "DataGridViewTextBoxColumn1261"
        '
        'DataGridViewTextBoxColumn1262
        '
        Me.DataGridViewTextBoxColumn1262.HeaderText = "SystemType"
        Me.DataGridViewTextBoxColumn1262.Name = "DataGridViewTextBoxColumn1262"
        '
        'DataGridViewTextBoxColumn1263
        '
        Me.DataGridViewTextBoxColumn1263.HeaderText = "PhisycalMemory"
        Me.DataGridViewTextBoxColumn1263.Name = "DataGridViewTextBoxColumn1263"
        '
        'DataGridViewTextBoxColumn1264
        '
        Me.DataGridViewTextBoxColumn1264.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1264.Name = "DataGridViewTextBoxColumn1264"
        '
        'DataGridViewCheckBoxColumn261
        '
        Me.DataGridViewCheckBoxColumn261.HeaderText = "MassiveApprovedSoftware"
        Me.DataGridViewCheckBoxColumn261.Name = "DataGridViewCheckBoxColumn261"
        '
        'DataGridViewTextBoxColumn1265
        '
        Me.DataGridViewTextBoxColumn1265.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn1265.Name = "DataGridViewTextBoxColumn1265"
        '
        'DataGridViewTextBoxColumn1266
        '
        Me.DataGridViewTextBoxColumn1266.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1266.Name = "DataGridViewTextBoxColumn1266"
        '
        'DataGridViewTextBoxColumn1267
        '
        Me.DataGridViewTextBoxColumn1267.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1267.Name = "DataGridViewTextBoxColumn1267"
        '
        'DataGridViewTextBoxColumn1268
        '
        Me.DataGridViewTextBoxColumn1268.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1268.Name = "DataGridViewTextBoxColumn1268"
        '
        'DataGridViewCheckBoxColumn262
        '
        Me.DataGridViewCheckBoxColumn262.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn262.Name = "DataGridViewCheckBoxColumn262"
        '
        'DataGridViewTextBoxColumn1269
        '
        Me.DataGridViewTextBoxColumn1269.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1269.Name = "DataGridViewTextBoxColumn1269"
        '
        'DataGridViewTextBoxColumn1270
        '
        Me.DataGridViewTextBoxColumn1270.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn1270.Name = "DataGridViewTextBoxColumn1270"
        '
        'DataGridViewTextBoxColumn1271
        '
        Me.DataGridViewTextBoxColumn1271.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn1271.Name = "DataGridViewTextBoxColumn1271"
        '
        'DataGridViewCheckBoxColumn263
        '
        Me.DataGridViewCheckBoxColumn263.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn263.Name = "DataGridViewCheckBoxColumn263"
        '
        'DataGridViewTextBoxColumn1272
        '
        Me.DataGridViewTextBoxColumn1272.HeaderText = "NameSoftware"
        Me.DataGridViewTextBoxColumn1272.Name = "DataGridViewTextBoxColumn1272"
        Me.DataGridViewTextBoxColumn1272.Width = 250
        '
        'DataGridViewTextBoxColumn1273
        '
        Me.DataGridViewTextBoxColumn1273.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1273.Name = "DataGridViewTextBoxColumn1273"
        Me.DataGridViewTextBoxColumn1273.Width = 150
        '
        'DataGridViewTextBoxColumn1274
        '
        Me.DataGridViewTextBoxColumn1274.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1274.Name = "DataGridViewTextBoxColumn1274"
        Me.DataGridViewTextBoxColumn1274.Width = 150
        '
        'DataGridViewTextBoxColumn1275
        '
        Me.DataGridViewTextBoxColumn1275.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1275.Name = "DataGridViewTextBoxColumn1275"
        Me.DataGridViewTextBoxColumn1275.Width = 50
        '
        'DataGridViewTextBoxColumn1276
        '
        Me.DataGridViewTextBoxColumn1276.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1276.Name = "DataGridViewTextBoxColumn1276"
        Me.DataGridViewTextBoxColumn1276.Width = 50
        '
        'DataGridViewTextBoxColumn1277
        '
        Me.DataGridViewTextBoxColumn1277.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1277.Name = "DataGridViewTextBoxColumn1277"
        Me.DataGridViewTextBoxColumn1277.Width = 50
        '
        'DataGridViewCheckBoxColumn264
        '
        Me.DataGridViewCheckBoxColumn264.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn264.Name = "DataGridViewCheckBoxColumn264"
        Me.DataGridViewCheckBoxColumn264.Width = 50
        '
        'DataGridViewTextBoxColumn1278
        '
        Me.DataGridViewTextBoxColumn1278.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1278.Name = "DataGridViewTextBoxColumn1278"
        '
        'DataGridViewTextBoxColumn1279
        '
        Me.DataGridViewTextBoxColumn1279.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1279.Name = "DataGridViewTextBoxColumn1279"
        '
        'DataGridViewTextBoxColumn1280
        '
        Me.DataGridViewTextBoxColumn1280.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1280.Name = "DataGridViewTextBoxColumn1280"
        '
        'DataGridViewTextBoxColumn1281
        '
        Me.DataGridViewTextBoxColumn1281.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1281.Name = "DataGridViewTextBoxColumn1281"
        '
        'DataGridViewCheckBoxColumn265
        '
        Me.DataGridViewCheckBoxColumn265.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn265.Name = "DataGridViewCheckBoxColumn265"
        '
        'DataGridViewTextBoxColumn1315
        '
        Me.DataGridViewTextBoxColumn1315.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1315.Name = "DataGridViewTextBoxColumn1315"
        Me.DataGridViewTextBoxColumn1315.Width = 150
        '
        'DataGridViewTextBoxColumn1316
        '
        Me.DataGridViewTextBoxColumn1316.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1316.Name = "DataGridViewTextBoxColumn1316"
        Me.DataGridViewTextBoxColumn1316.Width = 150
        '
        'DataGridViewTextBoxColumn1317
        '
        Me.DataGridViewTextBoxColumn1317.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1317.Name = "DataGridViewTextBoxColumn1317"
        Me.DataGridViewTextBoxColumn1317.Width = 50
        '
        'DataGridViewTextBoxColumn1318
        '
        Me.DataGridViewTextBoxColumn1318.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1318.Name = "DataGridViewTextBoxColumn1318"
        Me.DataGridViewTextBoxColumn1318.Width = 50
        '
        'DataGridViewTextBoxColumn1319
        '
        Me.DataGridViewTextBoxColumn1319.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1319.Name = "DataGridViewTextBoxColumn1319"
        Me.DataGridViewTextBoxColumn1319.Width = 50
        '
        'DataGridViewCheckBoxColumn273
        '
        Me.DataGridViewCheckBoxColumn273.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn273.Name = "DataGridViewCheckBoxColumn273"
        Me.DataGridViewCheckBoxColumn273.Width = 50
        '
        'DataGridViewTextBoxColumn1320
        '
        Me.DataGridViewTextBoxColumn1320.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1320.Name = "DataGridViewTextBoxColumn1320"
        '
        'DataGridViewTextBoxColumn1321
        '
        Me.DataGridViewTextBoxColumn1321.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1321.Name = "DataGridViewTextBoxColumn1321"
        '
        'DataGridViewTextBoxColumn1322
        '
        Me.DataGridViewTextBoxColumn1322.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1322.Name = "DataGridViewTextBoxColumn1322"
        '
        'DataGridViewTextBoxColumn1323
        '
        Me.DataGridViewTextBoxColumn1323.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1323.Name = "DataGridViewTextBoxColumn1323"
        '
        'DataGridViewCheckBoxColumn274
        '
        Me.DataGridViewCheckBoxColumn274.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn274.Name = "DataGridViewCheckBoxColumn274"
        '
        'DataGridViewTextBoxColumn1324
        '
        Me.DataGridViewTextBoxColumn1324.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1324.Name = "DataGridViewTextBoxColumn1324"
        Me.DataGridViewTextBoxColumn1324.Width = 150
        '
        'DataGridViewTextBoxColumn1325
        '
        Me.DataGridViewTextBoxColumn1325.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1325.Name = "DataGridViewTextBoxColumn1325"
        Me.DataGridViewTextBoxColumn1325.Width = 150
        '
        'DataGridViewTextBoxColumn1326
        '
        Me.DataGridViewTextBoxColumn1326.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1326.Name = "DataGridViewTextBoxColumn1326"
        Me.DataGridViewTextBoxColumn1326.Width = 50
        '
        'DataGridViewTextBoxColumn1327
        '
        Me.DataGridViewTextBoxColumn1327.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1327.Name = "DataGridViewTextBoxColumn1327"
        Me.DataGridViewTextBoxColumn1327.Width = 50
        '
        'DataGridViewTextBoxColumn1328
        '
        Me.DataGridViewTextBoxColumn1328.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1328.Name = "DataGridViewTextBoxColumn1328"
        Me.DataGridViewTextBoxColumn1328.Width = 50
        '
        'DataGridViewCheckBoxColumn275
        '
        Me.DataGridViewCheckBoxColumn275.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn275.Name = "DataGridViewCheckBoxColumn275"
        Me.DataGridViewCheckBoxColumn275.Width = 50
        '
        'DataGridViewTextBoxColumn1329
        '
        Me.DataGridViewTextBoxColumn1329.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1329.Name = "DataGridViewTextBoxColumn1329"
        '
        'DataGridViewTextBoxColumn1330
        '
        Me.DataGridViewTextBoxColumn1330.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1330.Name = "DataGridViewTextBoxColumn1330"
        '
        'DataGridViewTextBoxColumn1331
        '
        Me.DataGridViewTextBoxColumn1331.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1331.Name = "DataGridViewTextBoxColumn1331"
        '
        'DataGridViewTextBoxColumn1332
        '
        Me.DataGridViewTextBoxColumn1332.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1332.Name = "DataGridViewTextBoxColumn1332"
        '
        'DataGridViewCheckBoxColumn276
        '
        Me.DataGridViewCheckBoxColumn276.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn276.Name = "DataGridViewCheckBoxColumn276"
        '
        'DataGridViewTextBoxColumn1333
        '
        Me.DataGridViewTextBoxColumn1333.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1333.Name = "DataGridViewTextBoxColumn1333"
        Me.DataGridViewTextBoxColumn1333.Width = 150
        '
        'DataGridViewTextBoxColumn1334
        '
        Me.DataGridViewTextBoxColumn1334.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1334.Name = "DataGridViewTextBoxColumn1334"
        Me.DataGridViewTextBoxColumn1334.Width = 150
        '
        'DataGridViewTextBoxColumn1335
        '
        Me.DataGridViewTextBoxColumn1335.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1335.Name = "DataGridViewTextBoxColumn1335"
        Me.DataGridViewTextBoxColumn1335.Width = 50
        '
        'DataGridViewTextBoxColumn1336
        '
        Me.DataGridViewTextBoxColumn1336.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1336.Name = "DataGridViewTextBoxColumn1336"
        Me.DataGridViewTextBoxColumn1336.Width = 50
        '
        'DataGridViewTextBoxColumn1337
        '
        Me.DataGridViewTextBoxColumn1337.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1337.Name = "DataGridViewTextBoxColumn1337"
        Me.DataGridViewTextBoxColumn1337.Width = 50
        '
        'DataGridViewCheckBoxColumn277
        '
        Me.DataGridViewCheckBoxColumn277.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn277.Name = "DataGridViewCheckBoxColumn277"
        Me.DataGridViewCheckBoxColumn277.Width = 50
        '
        'DataGridViewTextBoxColumn1338
        '
        Me.DataGridViewTextBoxColumn1338.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1338.Name = "DataGridViewTextBoxColumn1338"
        '
        'DataGridViewTextBoxColumn1339
        '
        Me.DataGridViewTextBoxColumn1339.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1339.Name = "DataGridViewTextBoxColumn1339"
        '
        'DataGridViewTextBoxColumn1340
        '
        Me.DataGridViewTextBoxColumn1340.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1340.Name = "DataGridViewTextBoxColumn1340"
        '
        'DataGridViewTextBoxColumn1341
        '
        Me.DataGridViewTextBoxColumn1341.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1341.Name = "DataGridViewTextBoxColumn1341"
        '
        'DataGridViewCheckBoxColumn278
        '
        Me.DataGridViewCheckBoxColumn278.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn278.Name = "DataGridViewCheckBoxColumn278"
        '
        'DataGridViewTextBoxColumn1342
        '
        Me.DataGridViewTextBoxColumn1342.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1342.Name = "DataGridViewTextBoxColumn1342"
        Me.DataGridViewTextBoxColumn1342.Width = 150
        '
        'DataGridViewTextBoxColumn1343
        '
        Me.DataGridViewTextBoxColumn1343.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1343.Name = "DataGridViewTextBoxColumn1343"
        Me.DataGridViewTextBoxColumn1343.Width = 150
        '
        'DataGridViewTextBoxColumn1344
        '
        Me.DataGridViewTextBoxColumn1344.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1344.Name = "DataGridViewTextBoxColumn1344"
        Me.DataGridViewTextBoxColumn1344.Width = 50
        '
        'DataGridViewTextBoxColumn1345
        '
        Me.DataGridViewTextBoxColumn1345.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1345.Name = "DataGridViewTextBoxColumn1345"
        Me.DataGridViewTextBoxColumn1345.Width = 50
        '
        'DataGridViewTextBoxColumn1346
        '
        Me.DataGridViewTextBoxColumn1346.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1346.Name = "DataGridViewTextBoxColumn1346"
        Me.DataGridViewTextBoxColumn1346.Width = 50
        '
        'DataGridViewCheckBoxColumn279
        '
        Me.DataGridViewCheckBoxColumn279.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn279.Name = "DataGridViewCheckBoxColumn279"
        Me.DataGridViewCheckBoxColumn279.Width = 50
        '
        'DataGridViewTextBoxColumn1347
        '
        Me.DataGridViewTextBoxColumn1347.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1347.Name = "DataGridViewTextBoxColumn1347"
        '
        'DataGridViewTextBoxColumn1348
        '
        Me.DataGridViewTextBoxColumn1348.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1348.Name = "DataGridViewTextBoxColumn1348"
        '
        'DataGridViewTextBoxColumn1349
        '
        Me.DataGridViewTextBoxColumn1349.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1349.Name = "DataGridViewTextBoxColumn1349"
        '
        'DataGridViewTextBoxColumn1350
        '
        Me.DataGridViewTextBoxColumn1350.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1350.Name = "DataGridViewTextBoxColumn1350"
        '
        'DataGridViewCheckBoxColumn280
        '
        Me.DataGridViewCheckBoxColumn280.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn280.Name = "DataGridViewCheckBoxColumn280"
        '
        'DataGridViewTextBoxColumn1351
        '
        Me.DataGridViewTextBoxColumn1351.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1351.Name = "DataGridViewTextBoxColumn1351"
        Me.DataGridViewTextBoxColumn1351.Width = 150
        '
        'DataGridViewTextBoxColumn1352
        '
        Me.DataGridViewTextBoxColumn1352.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1352.Name = "DataGridViewTextBoxColumn1352"
        Me.DataGridViewTextBoxColumn1352.Width = 150
        '
        'DataGridViewTextBoxColumn1353
        '
        Me.DataGridViewTextBoxColumn1353.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1353.Name = "DataGridViewTextBoxColumn1353"
        Me.DataGridViewTextBoxColumn1353.Width = 50
        '
        'DataGridViewTextBoxColumn1354
        '
        Me.DataGridViewTextBoxColumn1354.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1354.Name = "DataGridViewTextBoxColumn1354"
        Me.DataGridViewTextBoxColumn1354.Width = 50
        '
        'DataGridViewTextBoxColumn1355
        '
        Me.DataGridViewTextBoxColumn1355.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1355.Name = "DataGridViewTextBoxColumn1355"
        Me.DataGridViewTextBoxColumn1355.Width = 50
        '
        'DataGridViewCheckBoxColumn281
        '
        Me.DataGridViewCheckBoxColumn281.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn281.Name = "DataGridViewCheckBoxColumn281"
        Me.DataGridViewCheckBoxColumn281.Width = 50
        '
        'DataGridViewTextBoxColumn1356
        '
        Me.DataGridViewTextBoxColumn1356.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1356.Name = "DataGridViewTextBoxColumn1356"
        '
        'DataGridViewTextBoxColumn1357
        '
        Me.DataGridViewTextBoxColumn1357.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1357.Name = "DataGridViewTextBoxColumn1357"
        '
        'DataGridViewTextBoxColumn1358
        '
        Me.DataGridViewTextBoxColumn1358.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1358.Name = "DataGridViewTextBoxColumn1358"
        '
        'DataGridViewTextBoxColumn1359
        '
        Me.DataGridViewTextBoxColumn1359.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1359.Name = "DataGridViewTextBoxColumn1359"
        '
        'DataGridViewCheckBoxColumn282
        '
        Me.DataGridViewCheckBoxColumn282.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn282.Name = "DataGridViewCheckBoxColumn282"
        '
        'DataGridViewTextBoxColumn1360
        '
        Me.DataGridViewTextBoxColumn1360.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1360.Name = "DataGridViewTextBoxColumn1360"
        Me.DataGridViewTextBoxColumn1360.Width = 150
        '
        'DataGridViewTextBoxColumn1361
        '
        Me.DataGridViewTextBoxColumn1361.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1361.Name = "DataGridViewTextBoxColumn1361"
        Me.DataGridViewTextBoxColumn1361.Width = 150
        '
        'DataGridViewTextBoxColumn1362
        '
        Me.DataGridViewTextBoxColumn1362.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1362.Name = "DataGridViewTextBoxColumn1362"
        Me.DataGridViewTextBoxColumn1362.Width = 50
        '
        'DataGridViewTextBoxColumn1363
        '
        Me.DataGridViewTextBoxColumn1363.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1363.Name = "DataGridViewTextBoxColumn1363"
        Me.DataGridViewTextBoxColumn1363.Width = 50
        '
        'DataGridViewTextBoxColumn1364
        '
        Me.DataGridViewTextBoxColumn1364.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1364.Name = "DataGridViewTextBoxColumn1364"
        Me.DataGridViewTextBoxColumn1364.Width = 50
        '
        'DataGridViewCheckBoxColumn283
        '
        Me.DataGridViewCheckBoxColumn283.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn283.Name = "DataGridViewCheckBoxColumn283"
        Me.DataGridViewCheckBoxColumn283.Width = 50
        '
        'DataGridViewTextBoxColumn1365
        '
        Me.DataGridViewTextBoxColumn1365.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1365.Name = "DataGridViewTextBoxColumn1365"
        '
        'DataGridViewTextBoxColumn1366
        '
        Me.DataGridViewTextBoxColumn1366.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1366.Name = "DataGridViewTextBoxColumn1366"
        '
        'DataGridViewTextBoxColumn1367
        '
        Me.DataGridViewTextBoxColumn1367.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1367.Name = "DataGridViewTextBoxColumn1367"
        '
        'DataGridViewTextBoxColumn1368
        '
        Me.DataGridViewTextBoxColumn1368.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1368.Name = "DataGridViewTextBoxColumn1368"
        '
        'DataGridViewCheckBoxColumn284
        '
        Me.DataGridViewCheckBoxColumn284.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn284.Name = "DataGridViewCheckBoxColumn284"
        '
        'DataGridViewTextBoxColumn1369
        '
        Me.DataGridViewTextBoxColumn1369.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1369.Name = "DataGridViewTextBoxColumn1369"
        Me.DataGridViewTextBoxColumn1369.Width = 150
        '
        'DataGridViewTextBoxColumn1370
        '
        Me.DataGridViewTextBoxColumn1370.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1370.Name = "DataGridViewTextBoxColumn1370"
        Me.DataGridViewTextBoxColumn1370.Width = 150
        '
        'DataGridViewTextBoxColumn1371
        '
        Me.DataGridViewTextBoxColumn1371.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1371.Name = "DataGridViewTextBoxColumn1371"
        Me.DataGridViewTextBoxColumn1371.Width = 50
        '
        'DataGridViewTextBoxColumn1372
        '
        Me.DataGridViewTextBoxColumn1372.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1372.Name = "DataGridViewTextBoxColumn1372"
        Me.DataGridViewTextBoxColumn1372.Width = 50
        '
        'DataGridViewTextBoxColumn1373
        '
        Me.DataGridViewTextBoxColumn1373.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1373.Name = "DataGridViewTextBoxColumn1373"
        Me.DataGridViewTextBoxColumn1373.Width = 50
        '
        'DataGridViewCheckBoxColumn285
        '
        Me.DataGridViewCheckBoxColumn285.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn285.Name = "DataGridViewCheckBoxColumn285"
        Me.DataGridViewCheckBoxColumn285.Width = 50
        '
        'DataGridViewTextBoxColumn1374
        '
        Me.DataGridViewTextBoxColumn1374.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1374.Name = "DataGridViewTextBoxColumn1374"
        '
        'DataGridViewTextBoxColumn1375
        '
        Me.DataGridViewTextBoxColumn1375.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1375.Name = "DataGridViewTextBoxColumn1375"
        '
        'DataGridViewTextBoxColumn1376
        '
        Me.DataGridViewTextBoxColumn1376.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1376.Name = "DataGridViewTextBoxColumn1376"
        '
        'DataGridViewTextBoxColumn1377
        '
        Me.DataGridViewTextBoxColumn1377.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1377.Name = "DataGridViewTextBoxColumn1377"
        '
        'DataGridViewCheckBoxColumn286
        '
        Me.DataGridViewCheckBoxColumn286.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn286.Name = "DataGridViewCheckBoxColumn286"
        '
        'DataGridViewTextBoxColumn1378
        '
        Me.DataGridViewTextBoxColumn1378.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1378.Name = "DataGridViewTextBoxColumn1378"
        Me.DataGridViewTextBoxColumn1378.Width = 150
        '
        'DataGridViewTextBoxColumn1379
        '
        Me.DataGridViewTextBoxColumn1379.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1379.Name = "DataGridViewTextBoxColumn1379"
        Me.DataGridViewTextBoxColumn1379.Width = 150
        '
        'DataGridViewTextBoxColumn1380
        '
        Me.DataGridViewTextBoxColumn1380.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1380.Name = "DataGridViewTextBoxColumn1380"
        Me.DataGridViewTextBoxColumn1380.Width = 50
        '
        'DataGridViewTextBoxColumn1381
        '
        Me.DataGridViewTextBoxColumn1381.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1381.Name = "DataGridViewTextBoxColumn1381"
        Me.DataGridViewTextBoxColumn1381.Width = 50
        '
        'DataGridViewTextBoxColumn1382
        '
        Me.DataGridViewTextBoxColumn1382.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1382.Name = "DataGridViewTextBoxColumn1382"
        Me.DataGridViewTextBoxColumn1382.Width = 50
        '
        'DataGridViewCheckBoxColumn287
        '
        Me.DataGridViewCheckBoxColumn287.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn287.Name = "DataGridViewCheckBoxColumn287"
        Me.DataGridViewCheckBoxColumn287.Width = 50
        '
        'DataGridViewTextBoxColumn1383
        '
        Me.DataGridViewTextBoxColumn1383.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1383.Name = "DataGridViewTextBoxColumn1383"
        '
        'DataGridViewTextBoxColumn1384
        '
        Me.DataGridViewTextBoxColumn1384.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1384.Name = "DataGridViewTextBoxColumn1384"
        '
        'DataGridViewTextBoxColumn1385
        '
        Me.DataGridViewTextBoxColumn1385.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1385.Name = "DataGridViewTextBoxColumn1385"
        '
        'DataGridViewTextBoxColumn1386
        '
        Me.DataGridViewTextBoxColumn1386.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1386.Name = "DataGridViewTextBoxColumn1386"
        '
        'DataGridViewCheckBoxColumn288
        '
        Me.DataGridViewCheckBoxColumn288.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn288.Name = "DataGridViewCheckBoxColumn288"
        '
        'DataGridViewTextBoxColumn1387
        '
        Me.DataGridViewTextBoxColumn1387.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1387.Name = "DataGridViewTextBoxColumn1387"
        Me.DataGridViewTextBoxColumn1387.Width = 150
        '
        'DataGridViewTextBoxColumn1388
        '
        Me.DataGridViewTextBoxColumn1388.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1388.Name = "DataGridViewTextBoxColumn1388"
        Me.DataGridViewTextBoxColumn1388.Width = 150
        '
        'DataGridViewTextBoxColumn1389
        '
        Me.DataGridViewTextBoxColumn1389.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1389.Name = "DataGridViewTextBoxColumn1389"
        Me.DataGridViewTextBoxColumn1389.Width = 50
        '
        'DataGridViewTextBoxColumn1390
        '
        Me.DataGridViewTextBoxColumn1390.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1390.Name = "DataGridViewTextBoxColumn1390"
        Me.DataGridViewTextBoxColumn1390.Width = 50
        '
        'DataGridViewTextBoxColumn1391
        '
        Me.DataGridViewTextBoxColumn1391.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1391.Name = "DataGridViewTextBoxColumn1391"
        Me.DataGridViewTextBoxColumn1391.Width = 50
        '
        'DataGridViewCheckBoxColumn289
        '
        Me.DataGridViewCheckBoxColumn289.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn289.Name = "DataGridViewCheckBoxColumn289"
        Me.DataGridViewCheckBoxColumn289.Width = 50
        '
        'DataGridViewTextBoxColumn1392
        '
        Me.DataGridViewTextBoxColumn1392.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1392.Name = "DataGridViewTextBoxColumn1392"
        '
        'DataGridViewTextBoxColumn1393
        '
        Me.DataGridViewTextBoxColumn1393.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1393.Name = "DataGridViewTextBoxColumn1393"
        '
        'DataGridViewTextBoxColumn1394
        '
        Me.DataGridViewTextBoxColumn1394.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1394.Name = "DataGridViewTextBoxColumn1394"
        '
        'DataGridViewTextBoxColumn1395
        '
        Me.DataGridViewTextBoxColumn1395.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1395.Name = "DataGridViewTextBoxColumn1395"
        '
        'DataGridViewCheckBoxColumn290
        '
        Me.DataGridViewCheckBoxColumn290.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn290.Name = "DataGridViewCheckBoxColumn290"
        '
        'DataGridViewTextBoxColumn1396
        '
        Me.DataGridViewTextBoxColumn1396.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1396.Name = "DataGridViewTextBoxColumn1396"
        Me.DataGridViewTextBoxColumn1396.Width = 150
        '
        'DataGridViewTextBoxColumn1397
        '
        Me.DataGridViewTextBoxColumn1397.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1397.Name = "DataGridViewTextBoxColumn1397"
        Me.DataGridViewTextBoxColumn1397.Width = 150
        '
        'DataGridViewTextBoxColumn1398
        '
        Me.DataGridViewTextBoxColumn1398.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1398.Name = "DataGridViewTextBoxColumn1398"
        Me.DataGridViewTextBoxColumn1398.Width = 50
        '
        'DataGridViewTextBoxColumn1399
        '
        Me.DataGridViewTextBoxColumn1399.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1399.Name = "DataGridViewTextBoxColumn1399"
        Me.DataGridViewTextBoxColumn1399.Width = 50
        '
        'DataGridViewTextBoxColumn1400
        '
        Me.DataGridViewTextBoxColumn1400.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1400.Name = "DataGridViewTextBoxColumn1400"
        Me.DataGridViewTextBoxColumn1400.Width = 50
        '
        'DataGridViewCheckBoxColumn291
        '
        Me.DataGridViewCheckBoxColumn291.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn291.Name = "DataGridViewCheckBoxColumn291"
        Me.DataGridViewCheckBoxColumn291.Width = 50
        '
        'DataGridViewTextBoxColumn1401
        '
        Me.DataGridViewTextBoxColumn1401.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1401.Name = "DataGridViewTextBoxColumn1401"
        '
        'DataGridViewTextBoxColumn1402
        '
        Me.DataGridViewTextBoxColumn1402.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1402.Name = "DataGridViewTextBoxColumn1402"
        '
        'DataGridViewTextBoxColumn1403
        '
        Me.DataGridViewTextBoxColumn1403.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1403.Name = "DataGridViewTextBoxColumn1403"
        '
        'DataGridViewTextBoxColumn1404
        '
        Me.DataGridViewTextBoxColumn1404.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1404.Name = "DataGridViewTextBoxColumn1404"
        '
        'DataGridViewCheckBoxColumn292
        '
        Me.DataGridViewCheckBoxColumn292.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn292.Name = "DataGridViewCheckBoxColumn292"
        '
        'DataGridViewTextBoxColumn1405
        '
        Me.DataGridViewTextBoxColumn1405.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1405.Name = "DataGridViewTextBoxColumn1405"
        Me.DataGridViewTextBoxColumn1405.Width = 150
        '
        'DataGridViewTextBoxColumn1406
        '
        Me.DataGridViewTextBoxColumn1406.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1406.Name = "DataGridViewTextBoxColumn1406"
        Me.DataGridViewTextBoxColumn1406.Width = 150
        '
        'DataGridViewTextBoxColumn1407
        '
        Me.DataGridViewTextBoxColumn1407.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1407.Name = "DataGridViewTextBoxColumn1407"
        Me.DataGridViewTextBoxColumn1407.Width = 50
        '
        'DataGridViewTextBoxColumn1408
        '
        Me.DataGridViewTextBoxColumn1408.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1408.Name = "DataGridViewTextBoxColumn1408"
        Me.DataGridViewTextBoxColumn1408.Width = 50
        '
        'DataGridViewTextBoxColumn1409
        '
        Me.DataGridViewTextBoxColumn1409.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1409.Name = "DataGridViewTextBoxColumn1409"
        Me.DataGridViewTextBoxColumn1409.Width = 50
        '
        'DataGridViewCheckBoxColumn293
        '
        Me.DataGridViewCheckBoxColumn293.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn293.Name = "DataGridViewCheckBoxColumn293"
        Me.DataGridViewCheckBoxColumn293.Width = 50
        '
        'DataGridViewTextBoxColumn1410
        '
        Me.DataGridViewTextBoxColumn1410.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1410.Name = "DataGridViewTextBoxColumn1410"
        '
        'DataGridViewTextBoxColumn1411
        '
        Me.DataGridViewTextBoxColumn1411.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1411.Name = "DataGridViewTextBoxColumn1411"
        '
        'DataGridViewTextBoxColumn1412
        '
        Me.DataGridViewTextBoxColumn1412.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1412.Name = "DataGridViewTextBoxColumn1412"
        '
        'DataGridViewTextBoxColumn1413
        '
        Me.DataGridViewTextBoxColumn1413.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1413.Name = "DataGridViewTextBoxColumn1413"
        '
        'DataGridViewCheckBoxColumn294
        '
        Me.DataGridViewCheckBoxColumn294.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn294.Name = "DataGridViewCheckBoxColumn294"
        '
        'DataGridViewTextBoxColumn1428
        '
        Me.DataGridViewTextBoxColumn1428.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1428.Name = "DataGridViewTextBoxColumn1428"
        Me.DataGridViewTextBoxColumn1428.Width = 50
        '
        'DataGridViewTextBoxColumn1429
        '
        Me.DataGridViewTextBoxColumn1429.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1429.Name = "DataGridViewTextBoxColumn1429"
        '
        'DataGridViewTextBoxColumn1430
        '
        Me.DataGridViewTextBoxColumn1430.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1430.Name = "DataGridViewTextBoxColumn1430"
        '
        'DataGridViewTextBoxColumn1431
        '
        Me.DataGridViewTextBoxColumn1431.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1431.Name = "DataGridViewTextBoxColumn1431"
        '
        'DataGridViewTextBoxColumn1432
        '
        Me.DataGridViewTextBoxColumn1432.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1432.Name = "DataGridViewTextBoxColumn1432"
        '
        'DataGridViewCheckBoxColumn298
        '
        Me.DataGridViewCheckBoxColumn298.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn298.Name = "DataGridViewCheckBoxColumn298"
        '
        'DataGridViewTextBoxColumn1447
        '
        Me.DataGridViewTextBoxColumn1447.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1447.Name = "DataGridViewTextBoxColumn1447"
        '
        'DataGridViewTextBoxColumn1414
        '
        Me.DataGridViewTextBoxColumn1414.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1414.Name = "DataGridViewTextBoxColumn1414"
        Me.DataGridViewTextBoxColumn1414.Width = 150
        '
        'DataGridViewTextBoxColumn1415
        '
        Me.DataGridViewTextBoxColumn1415.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1415.Name = "DataGridViewTextBoxColumn1415"
        Me.DataGridViewTextBoxColumn1415.Width = 150
        '
        'DataGridViewTextBoxColumn1416
        '
        Me.DataGridViewTextBoxColumn1416.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1416.Name = "DataGridViewTextBoxColumn1416"
        Me.DataGridViewTextBoxColumn1416.Width = 50
        '
        'DataGridViewTextBoxColumn1417
        '
        Me.DataGridViewTextBoxColumn1417.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1417.Name = "DataGridViewTextBoxColumn1417"
        Me.DataGridViewTextBoxColumn1417.Width = 50
        '
        'DataGridViewTextBoxColumn1418
        '
        Me.DataGridViewTextBoxColumn1418.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1418.Name = "DataGridViewTextBoxColumn1418"
        Me.DataGridViewTextBoxColumn1418.Width = 50
        '
        'DataGridViewCheckBoxColumn295
        '
        Me.DataGridViewCheckBoxColumn295.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn295.Name = "DataGridViewCheckBoxColumn295"
        Me.DataGridViewCheckBoxColumn295.Width = 50
        '
        'DataGridViewTextBoxColumn1419
        '
        Me.DataGridViewTextBoxColumn1419.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1419.Name = "DataGridViewTextBoxColumn1419"
        '
        'DataGridViewTextBoxColumn1420
        '
        Me.DataGridViewTextBoxColumn1420.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1420.Name = "DataGridViewTextBoxColumn1420"
        '
        'DataGridViewTextBoxColumn1421
        '
        Me.DataGridViewTextBoxColumn1421.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1421.Name = "DataGridViewTextBoxColumn1421"
        '
        'DataGridViewTextBoxColumn1422
        '
        Me.DataGridViewTextBoxColumn1422.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1422.Name = "DataGridViewTextBoxColumn1422"
        '
        'DataGridViewCheckBoxColumn296
        '
        Me.DataGridViewCheckBoxColumn296.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn296.Name = "DataGridViewCheckBoxColumn296"
        '
        'DataGridViewTextBoxColumn1423
        '
        Me.DataGridViewTextBoxColumn1423.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1423.Name = "DataGridViewTextBoxColumn1423"
        Me.DataGridViewTextBoxColumn1423.Width = 150
        '
        'DataGridViewTextBoxColumn1424
        '
        Me.DataGridViewTextBoxColumn1424.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1424.Name = "DataGridViewTextBoxColumn1424"
        Me.DataGridViewTextBoxColumn1424.Width = 150
        '
        'DataGridViewTextBoxColumn1425
        '
        Me.DataGridViewTextBoxColumn1425.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1425.Name = "DataGridViewTextBoxColumn1425"
        Me.DataGridViewTextBoxColumn1425.Width = 50
        '
        'DataGridViewTextBoxColumn1426
        '
        Me.DataGridViewTextBoxColumn1426.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1426.Name = "DataGridViewTextBoxColumn1426"
        Me.DataGridViewTextBoxColumn1426.Width = 50
        '
        'DataGridViewTextBoxColumn1427
        '
        Me.DataGridViewTextBoxColumn1427.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1427.Name = "DataGridViewTextBoxColumn1427"
        Me.DataGridViewTextBoxColumn1427.Width = 50
        '
        'DataGridViewCheckBoxColumn297
        '
        Me.DataGridViewCheckBoxColumn297.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn297.Name = "DataGridViewCheckBoxColumn297"
        Me.DataGridViewCheckBoxColumn297.Width = 50
        '
        'DataGridViewTextBoxColumn1433
        '
        Me.DataGridViewTextBoxColumn1433.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1433.Name = "DataGridViewTextBoxColumn1433"
        '
        'DataGridViewTextBoxColumn1434
        '
        Me.DataGridViewTextBoxColumn1434.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1434.Name = "DataGridViewTextBoxColumn1434"
        '
        'DataGridViewTextBoxColumn1435
        '
        Me.DataGridViewTextBoxColumn1435.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1435.Name = "DataGridViewTextBoxColumn1435"
        '
        'DataGridViewTextBoxColumn1436
        '
        Me.DataGridViewTextBoxColumn1436.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1436.Name = "DataGridViewTextBoxColumn1436"
        '
        'DataGridViewCheckBoxColumn299
        '
        Me.DataGridViewCheckBoxColumn299.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn299.Name = "DataGridViewCheckBoxColumn299"
        '
        'DataGridViewTextBoxColumn1437
        '
        Me.DataGridViewTextBoxColumn1437.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1437.Name = "DataGridViewTextBoxColumn1437"
        Me.DataGridViewTextBoxColumn1437.Width = 150
        '
        'DataGridViewTextBoxColumn1438
        '
        Me.DataGridViewTextBoxColumn1438.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1438.Name = "DataGridViewTextBoxColumn1438"
        Me.DataGridViewTextBoxColumn1438.Width = 150
        '
        'DataGridViewTextBoxColumn1439
        '
        Me.DataGridViewTextBoxColumn1439.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1439.Name = "DataGridViewTextBoxColumn1439"
        Me.DataGridViewTextBoxColumn1439.Width = 50
        '
        'DataGridViewTextBoxColumn1440
        '
        Me.DataGridViewTextBoxColumn1440.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1440.Name = "DataGridViewTextBoxColumn1440"
        Me.DataGridViewTextBoxColumn1440.Width = 50
        '
        'DataGridViewTextBoxColumn1441
        '
        Me.DataGridViewTextBoxColumn1441.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1441.Name = "DataGridViewTextBoxColumn1441"
        Me.DataGridViewTextBoxColumn1441.Width = 50
        '
        'DataGridViewCheckBoxColumn300
        '
        Me.DataGridViewCheckBoxColumn300.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn300.Name = "DataGridViewCheckBoxColumn300"
        Me.DataGridViewCheckBoxColumn300.Width = 50
        '
        'DataGridViewTextBoxColumn1442
        '
        Me.DataGridViewTextBoxColumn1442.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1442.Name = "DataGridViewTextBoxColumn1442"
        '
        'DataGridViewTextBoxColumn1443
        '
        Me.DataGridViewTextBoxColumn1443.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1443.Name = "DataGridViewTextBoxColumn1443"
        '
        'DataGridViewTextBoxColumn1444
        '
        Me.DataGridViewTextBoxColumn1444.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1444.Name = "DataGridViewTextBoxColumn1444"
        '
        'DataGridViewTextBoxColumn1445
        '
        Me.DataGridViewTextBoxColumn1445.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1445.Name = "DataGridViewTextBoxColumn1445"
        '
        'DataGridViewCheckBoxColumn301
        '
        Me.DataGridViewCheckBoxColumn301.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn301.Name = "DataGridViewCheckBoxColumn301"
        '
        'DataGridViewTextBoxColumn1446
        '
        Me.DataGridViewTextBoxColumn1446.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1446.Name = "DataGridViewTextBoxColumn1446"
        Me.DataGridViewTextBoxColumn1446.Width = 150
        '
        'DataGridViewTextBoxColumn1448
        '
        Me.DataGridViewTextBoxColumn1448.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1448.Name = "DataGridViewTextBoxColumn1448"
        Me.DataGridViewTextBoxColumn1448.Width = 150
        '
        'DataGridViewTextBoxColumn1449
        '
        Me.DataGridViewTextBoxColumn1449.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1449.Name = "DataGridViewTextBoxColumn1449"
        Me.DataGridViewTextBoxColumn1449.Width = 50
        '
        'DataGridViewTextBoxColumn1450
        '
        Me.DataGridViewTextBoxColumn1450.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1450.Name = "DataGridViewTextBoxColumn1450"
        Me.DataGridViewTextBoxColumn1450.Width = 50
        '
        'DataGridViewTextBoxColumn1451
        '
        Me.DataGridViewTextBoxColumn1451.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1451.Name = "DataGridViewTextBoxColumn1451"
        Me.DataGridViewTextBoxColumn1451.Width = 50
        '
        'DataGridViewCheckBoxColumn302
        '
        Me.DataGridViewCheckBoxColumn302.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn302.Name = "DataGridViewCheckBoxColumn302"
        Me.DataGridViewCheckBoxColumn302.Width = 50
        '
        'DataGridViewTextBoxColumn1452
        '
        Me.DataGridViewTextBoxColumn1452.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1452.Name = "DataGridViewTextBoxColumn1452"
        '
        'DataGridViewTextBoxColumn1453
        '
        Me.DataGridViewTextBoxColumn1453.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1453.Name = "DataGridViewTextBoxColumn1453"
        '
        'DataGridViewTextBoxColumn1454
        '
        Me.DataGridViewTextBoxColumn1454.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1454.Name = "DataGridViewTextBoxColumn1454"
        '
        'DataGridViewTextBoxColumn1455
        '
        Me.DataGridViewTextBoxColumn1455.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1455.Name = "DataGridViewTextBoxColumn1455"
        '
        'DataGridViewCheckBoxColumn303
        '
        Me.DataGridViewCheckBoxColumn303.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn303.Name = "DataGridViewCheckBoxColumn303"
        '
        'DataGridViewTextBoxColumn1456
        '
        Me.DataGridViewTextBoxColumn1456.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1456.Name = "DataGridViewTextBoxColumn1456"
        Me.DataGridViewTextBoxColumn1456.Width = 150
        '
        'DataGridViewTextBoxColumn1457
        '
        Me.DataGridViewTextBoxColumn1457.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1457.Name = "DataGridViewTextBoxColumn1457"
        Me.DataGridViewTextBoxColumn1457.Width = 150
        '
        'DataGridViewTextBoxColumn1458
        '
        Me.DataGridViewTextBoxColumn1458.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1458.Name = "DataGridViewTextBoxColumn1458"
        Me.DataGridViewTextBoxColumn1458.Width = 50
        '
        'DataGridViewTextBoxColumn1459
        '
        Me.DataGridViewTextBoxColumn1459.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1459.Name = "DataGridViewTextBoxColumn1459"
        Me.DataGridViewTextBoxColumn1459.Width = 50
        '
        'DataGridViewTextBoxColumn1460
        '
        Me.DataGridViewTextBoxColumn1460.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1460.Name = "DataGridViewTextBoxColumn1460"
        Me.DataGridViewTextBoxColumn1460.Width = 50
        '
        'DataGridViewCheckBoxColumn304
        '
        Me.DataGridViewCheckBoxColumn304.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn304.Name = "DataGridViewCheckBoxColumn304"
        Me.DataGridViewCheckBoxColumn304.Width = 50
        '
        'DataGridViewTextBoxColumn1461
        '
        Me.DataGridViewTextBoxColumn1461.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1461.Name = "DataGridViewTextBoxColumn1461"
        '
        'DataGridViewTextBoxColumn1462
        '
        Me.DataGridViewTextBoxColumn1462.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1462.Name = "DataGridViewTextBoxColumn1462"
        '
        'DataGridViewTextBoxColumn1463
        '
        Me.DataGridViewTextBoxColumn1463.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1463.Name = "DataGridViewTextBoxColumn1463"
        '
        'DataGridViewTextBoxColumn1464
        '
        Me.DataGridViewTextBoxColumn1464.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1464.Name = "DataGridViewTextBoxColumn1464"
        '
        'DataGridViewCheckBoxColumn305
        '
        Me.DataGridViewCheckBoxColumn305.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn305.Name = "DataGridViewCheckBoxColumn305"
        '
        'DataGridViewTextBoxColumn1465
        '
        Me.DataGridViewTextBoxColumn1465.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1465.Name = "DataGridViewTextBoxColumn1465"
        Me.DataGridViewTextBoxColumn1465.Width = 150
        '
        'DataGridViewTextBoxColumn1466
        '
        Me.DataGridViewTextBoxColumn1466.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1466.Name = "DataGridViewTextBoxColumn1466"
        Me.DataGridViewTextBoxColumn1466.Width = 150
        '
        'DataGridViewTextBoxColumn1467
        '
        Me.DataGridViewTextBoxColumn1467.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1467.Name = "DataGridViewTextBoxColumn1467"
        Me.DataGridViewTextBoxColumn1467.Width = 50
        '
        'DataGridViewTextBoxColumn1468
        '
        Me.DataGridViewTextBoxColumn1468.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1468.Name = "DataGridViewTextBoxColumn1468"
        Me.DataGridViewTextBoxColumn1468.Width = 50
        '
        'DataGridViewTextBoxColumn1469
        '
        Me.DataGridViewTextBoxColumn1469.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1469.Name = "DataGridViewTextBoxColumn1469"
        Me.DataGridViewTextBoxColumn1469.Width = 50
        '
        'DataGridViewCheckBoxColumn306
        '
        Me.DataGridViewCheckBoxColumn306.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn306.Name = "DataGridViewCheckBoxColumn306"
        Me.DataGridViewCheckBoxColumn306.Width = 50
        '
        'DataGridViewTextBoxColumn1470
        '
        Me.DataGridViewTextBoxColumn1470.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1470.Name = "DataGridViewTextBoxColumn1470"
        '
        'DataGridViewTextBoxColumn1471
        '
        Me.DataGridViewTextBoxColumn1471.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1471.Name = "DataGridViewTextBoxColumn1471"
        '
        'DataGridViewTextBoxColumn1472
        '
        Me.DataGridViewTextBoxColumn1472.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1472.Name = "DataGridViewTextBoxColumn1472"
        '
        'DataGridViewTextBoxColumn1473
        '
        Me.DataGridViewTextBoxColumn1473.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1473.Name = "DataGridViewTextBoxColumn1473"
        '
        'DataGridViewCheckBoxColumn307
        '
        Me.DataGridViewCheckBoxColumn307.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn307.Name = "DataGridViewCheckBoxColumn307"
        '
        'DataGridViewTextBoxColumn1474
        '
        Me.DataGridViewTextBoxColumn1474.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1474.Name = "DataGridViewTextBoxColumn1474"
        Me.DataGridViewTextBoxColumn1474.Width = 150
        '
        'DataGridViewTextBoxColumn1475
        '
        Me.DataGridViewTextBoxColumn1475.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1475.Name = "DataGridViewTextBoxColumn1475"
        Me.DataGridViewTextBoxColumn1475.Width = 150
        '
        'DataGridViewTextBoxColumn1476
        '
        Me.DataGridViewTextBoxColumn1476.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1476.Name = "DataGridViewTextBoxColumn1476"
        Me.DataGridViewTextBoxColumn1476.Width = 50
        '
        'DataGridViewTextBoxColumn1477
        '
        Me.DataGridViewTextBoxColumn1477.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1477.Name = "DataGridViewTextBoxColumn1477"
        Me.DataGridViewTextBoxColumn1477.Width = 50
        '
        'DataGridViewTextBoxColumn1478
        '
        Me.DataGridViewTextBoxColumn1478.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1478.Name = "DataGridViewTextBoxColumn1478"
        Me.DataGridViewTextBoxColumn1478.Width = 50
        '
        'DataGridViewCheckBoxColumn308
        '
        Me.DataGridViewCheckBoxColumn308.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn308.Name = "DataGridViewCheckBoxColumn308"
        Me.DataGridViewCheckBoxColumn308.Width = 50
        '
        'DataGridViewTextBoxColumn1479
        '
        Me.DataGridViewTextBoxColumn1479.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1479.Name = "DataGridViewTextBoxColumn1479"
        '
        'DataGridViewTextBoxColumn1480
        '
        Me.DataGridViewTextBoxColumn1480.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1480.Name = "DataGridViewTextBoxColumn1480"
        '
        'DataGridViewTextBoxColumn1481
        '
        Me.DataGridViewTextBoxColumn1481.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1481.Name = "DataGridViewTextBoxColumn1481"
        '
        'DataGridViewTextBoxColumn1482
        '
        Me.DataGridViewTextBoxColumn1482.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1482.Name = "DataGridViewTextBoxColumn1482"
        '
        'DataGridViewCheckBoxColumn309
        '
        Me.DataGridViewCheckBoxColumn309.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn309.Name = "DataGridViewCheckBoxColumn309"
        '
        'DataGridViewTextBoxColumn1483
        '
        Me.DataGridViewTextBoxColumn1483.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1483.Name = "DataGridViewTextBoxColumn1483"
        Me.DataGridViewTextBoxColumn1483.Width = 150
        '
        'DataGridViewTextBoxColumn1484
        '
        Me.DataGridViewTextBoxColumn1484.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1484.Name = "DataGridViewTextBoxColumn1484"
        Me.DataGridViewTextBoxColumn1484.Width = 150
        '
        'DataGridViewTextBoxColumn1485
        '
        Me.DataGridViewTextBoxColumn1485.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1485.Name = "DataGridViewTextBoxColumn1485"
        Me.DataGridViewTextBoxColumn1485.Width = 50
        '
        'DataGridViewTextBoxColumn1486
        '
        Me.DataGridViewTextBoxColumn1486.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1486.Name = "DataGridViewTextBoxColumn1486"
        Me.DataGridViewTextBoxColumn1486.Width = 50
        '
        'DataGridViewTextBoxColumn1487
        '
        Me.DataGridViewTextBoxColumn1487.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1487.Name = "DataGridViewTextBoxColumn1487"
        Me.DataGridViewTextBoxColumn1487.Width = 50
        '
        'DataGridViewCheckBoxColumn310
        '
        Me.DataGridViewCheckBoxColumn310.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn310.Name = "DataGridViewCheckBoxColumn310"
        Me.DataGridViewCheckBoxColumn310.Width = 50
        '
        'DataGridViewTextBoxColumn1488
        '
        Me.DataGridViewTextBoxColumn1488.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1488.Name = "DataGridViewTextBoxColumn1488"
        '
        'DataGridViewTextBoxColumn1489
        '
        Me.DataGridViewTextBoxColumn1489.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1489.Name = "DataGridViewTextBoxColumn1489"
        '
        'DataGridViewTextBoxColumn1490
        '
        Me.DataGridViewTextBoxColumn1490.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1490.Name = "DataGridViewTextBoxColumn1490"
        '
        'DataGridViewTextBoxColumn1491
        '
        Me.DataGridViewTextBoxColumn1491.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1491.Name = "DataGridViewTextBoxColumn1491"
        '
        'DataGridViewCheckBoxColumn311
        '
        Me.DataGridViewCheckBoxColumn311.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn311.Name = "DataGridViewCheckBoxColumn311"
        '
        'DataGridViewTextBoxColumn1492
        '
        Me.DataGridViewTextBoxColumn1492.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1492.Name = "DataGridViewTextBoxColumn1492"
        Me.DataGridViewTextBoxColumn1492.Width = 150
        '
        'DataGridViewTextBoxColumn1493
        '
        Me.DataGridViewTextBoxColumn1493.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1493.Name = "DataGridViewTextBoxColumn1493"
        Me.DataGridViewTextBoxColumn1493.Width = 150
        '
        'DataGridViewTextBoxColumn1494
        '
        Me.DataGridViewTextBoxColumn1494.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1494.Name = "DataGridViewTextBoxColumn1494"
        Me.DataGridViewTextBoxColumn1494.Width = 50
        '
        'DataGridViewTextBoxColumn1495
        '
        Me.DataGridViewTextBoxColumn1495.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1495.Name = "DataGridViewTextBoxColumn1495"
        Me.DataGridViewTextBoxColumn1495.Width = 50
        '
        'DataGridViewTextBoxColumn1496
        '
        Me.DataGridViewTextBoxColumn1496.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1496.Name = "DataGridViewTextBoxColumn1496"
        Me.DataGridViewTextBoxColumn1496.Width = 50
        '
        'DataGridViewCheckBoxColumn312
        '
        Me.DataGridViewCheckBoxColumn312.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn312.Name = "DataGridViewCheckBoxColumn312"
        Me.DataGridViewCheckBoxColumn312.Width = 50
        '
        'DataGridViewTextBoxColumn1497
        '
        Me.DataGridViewTextBoxColumn1497.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1497.Name = "DataGridViewTextBoxColumn1497"
        '
        'DataGridViewTextBoxColumn1498
        '
        Me.DataGridViewTextBoxColumn1498.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1498.Name = "DataGridViewTextBoxColumn1498"
        '
        'DataGridViewTextBoxColumn1499
        '
        Me.DataGridViewTextBoxColumn1499.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1499.Name = "DataGridViewTextBoxColumn1499"
        '
        'DataGridViewTextBoxColumn1500
        '
        Me.DataGridViewTextBoxColumn1500.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1500.Name = "DataGridViewTextBoxColumn1500"
        '
        'DataGridViewCheckBoxColumn313
        '
        Me.DataGridViewCheckBoxColumn313.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn313.Name = "DataGridViewCheckBoxColumn313"
        '
        'DataGridViewTextBoxColumn1501
        '
        Me.DataGridViewTextBoxColumn1501.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1501.Name = "DataGridViewTextBoxColumn1501"
        Me.DataGridViewTextBoxColumn1501.Width = 150
        '
        'DataGridViewTextBoxColumn1502
        '
        Me.DataGridViewTextBoxColumn1502.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1502.Name = "DataGridViewTextBoxColumn1502"
        Me.DataGridViewTextBoxColumn1502.Width = 150
        '
        'DataGridViewTextBoxColumn1503
        '
        Me.DataGridViewTextBoxColumn1503.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1503.Name = "DataGridViewTextBoxColumn1503"
        Me.DataGridViewTextBoxColumn1503.Width = 50
        '
        'DataGridViewTextBoxColumn1504
        '
        Me.DataGridViewTextBoxColumn1504.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1504.Name = "DataGridViewTextBoxColumn1504"
        Me.DataGridViewTextBoxColumn1504.Width = 50
        '
        'DataGridViewTextBoxColumn1505
        '
        Me.DataGridViewTextBoxColumn1505.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1505.Name = "DataGridViewTextBoxColumn1505"
        Me.DataGridViewTextBoxColumn1505.Width = 50
        '
        'DataGridViewCheckBoxColumn314
        '
        Me.DataGridViewCheckBoxColumn314.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn314.Name = "DataGridViewCheckBoxColumn314"
        Me.DataGridViewCheckBoxColumn314.Width = 50
        '
        'DataGridViewTextBoxColumn1506
        '
        Me.DataGridViewTextBoxColumn1506.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1506.Name = "DataGridViewTextBoxColumn1506"
        '
        'DataGridViewTextBoxColumn1507
        '
        Me.DataGridViewTextBoxColumn1507.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1507.Name = "DataGridViewTextBoxColumn1507"
        '
        'DataGridViewTextBoxColumn1508
        '
        Me.DataGridViewTextBoxColumn1508.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1508.Name = "DataGridViewTextBoxColumn1508"
        '
        'DataGridViewTextBoxColumn1509
        '
        Me.DataGridViewTextBoxColumn1509.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1509.Name = "DataGridViewTextBoxColumn1509"
        '
        'DataGridViewCheckBoxColumn315
        '
        Me.DataGridViewCheckBoxColumn315.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn315.Name = "DataGridViewCheckBoxColumn315"
        '
        'DataGridViewTextBoxColumn1510
        '
        Me.DataGridViewTextBoxColumn1510.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1510.Name = "DataGridViewTextBoxColumn1510"
        Me.DataGridViewTextBoxColumn1510.Width = 150
        '
        'DataGridViewTextBoxColumn1511
        '
        Me.DataGridViewTextBoxColumn1511.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1511.Name = "DataGridViewTextBoxColumn1511"
        Me.DataGridViewTextBoxColumn1511.Width = 150
        '
        'DataGridViewTextBoxColumn1512
        '
        Me.DataGridViewTextBoxColumn1512.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1512.Name = "DataGridViewTextBoxColumn1512"
        Me.DataGridViewTextBoxColumn1512.Width = 50
        '
        'DataGridViewTextBoxColumn1513
        '
        Me.DataGridViewTextBoxColumn1513.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1513.Name = "DataGridViewTextBoxColumn1513"
        Me.DataGridViewTextBoxColumn1513.Width = 50
        '
        'DataGridViewTextBoxColumn1514
        '
        Me.DataGridViewTextBoxColumn1514.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1514.Name = "DataGridViewTextBoxColumn1514"
        Me.DataGridViewTextBoxColumn1514.Width = 50
        '
        'DataGridViewCheckBoxColumn316
        '
        Me.DataGridViewCheckBoxColumn316.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn316.Name = "DataGridViewCheckBoxColumn316"
        Me.DataGridViewCheckBoxColumn316.Width = 50
        '
        'DataGridViewTextBoxColumn1515
        '
        Me.DataGridViewTextBoxColumn1515.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1515.Name = "DataGridViewTextBoxColumn1515"
        '
        'DataGridViewTextBoxColumn1516
        '
        Me.DataGridViewTextBoxColumn1516.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1516.Name = "DataGridViewTextBoxColumn1516"
        '
        'DataGridViewTextBoxColumn1517
        '
        Me.DataGridViewTextBoxColumn1517.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1517.Name = "DataGridViewTextBoxColumn1517"
        '
        'DataGridViewTextBoxColumn1518
        '
        Me.DataGridViewTextBoxColumn1518.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1518.Name = "DataGridViewTextBoxColumn1518"
        '
        'DataGridViewCheckBoxColumn317
        '
        Me.DataGridViewCheckBoxColumn317.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn317.Name = "DataGridViewCheckBoxColumn317"
        '
        'DataGridViewTextBoxColumn1519
        '
        Me.DataGridViewTextBoxColumn1519.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1519.Name = "DataGridViewTextBoxColumn1519"
        Me.DataGridViewTextBoxColumn1519.Width = 150
        '
        'DataGridViewTextBoxColumn1520
        '
        Me.DataGridViewTextBoxColumn1520.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1520.Name = "DataGridViewTextBoxColumn1520"
        Me.DataGridViewTextBoxColumn1520.Width = 150
        '
        'DataGridViewTextBoxColumn1521
        '
        Me.DataGridViewTextBoxColumn1521.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1521.Name = "DataGridViewTextBoxColumn1521"
        Me.DataGridViewTextBoxColumn1521.Width = 50
        '
        'DataGridViewTextBoxColumn1522
        '
        Me.DataGridViewTextBoxColumn1522.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1522.Name = "DataGridViewTextBoxColumn1522"
        Me.DataGridViewTextBoxColumn1522.Width = 50
        '
        'DataGridViewTextBoxColumn1523
        '
        Me.DataGridViewTextBoxColumn1523.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1523.Name = "DataGridViewTextBoxColumn1523"
        Me.DataGridViewTextBoxColumn1523.Width = 50
        '
        'DataGridViewCheckBoxColumn318
        '
        Me.DataGridViewCheckBoxColumn318.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn318.Name = "DataGridViewCheckBoxColumn318"
        Me.DataGridViewCheckBoxColumn318.Width = 50
        '
        'DataGridViewTextBoxColumn1524
        '
        Me.DataGridViewTextBoxColumn1524.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1524.Name = "DataGridViewTextBoxColumn1524"
        '
        'DataGridViewTextBoxColumn1525
        '
        Me.DataGridViewTextBoxColumn1525.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1525.Name = "DataGridViewTextBoxColumn1525"
        '
        'DataGridViewTextBoxColumn1526
        '
        Me.DataGridViewTextBoxColumn1526.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1526.Name = "DataGridViewTextBoxColumn1526"
        '
        'DataGridViewTextBoxColumn1527
        '
        Me.DataGridViewTextBoxColumn1527.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1527.Name = "DataGridViewTextBoxColumn1527"
        '
        'DataGridViewCheckBoxColumn319
        '
        Me.DataGridViewCheckBoxColumn319.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn319.Name = "DataGridViewCheckBoxColumn319"
        '
        'DataGridViewTextBoxColumn1528
        '
        Me.DataGridViewTextBoxColumn1528.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1528.Name = "DataGridViewTextBoxColumn1528"
        Me.DataGridViewTextBoxColumn1528.Width = 150
        '
        'DataGridViewTextBoxColumn1529
        '
        Me.DataGridViewTextBoxColumn1529.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1529.Name = "DataGridViewTextBoxColumn1529"
        Me.DataGridViewTextBoxColumn1529.Width = 150
        '
        'DataGridViewTextBoxColumn1530
        '
        Me.DataGridViewTextBoxColumn1530.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1530.Name = "DataGridViewTextBoxColumn1530"
        Me.DataGridViewTextBoxColumn1530.Width = 50
        '
        'DataGridViewTextBoxColumn1531
        '
        Me.DataGridViewTextBoxColumn1531.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn1531.Name = "DataGridViewTextBoxColumn1531"
        Me.DataGridViewTextBoxColumn1531.Width = 50
        '
        'DataGridViewTextBoxColumn1532
        '
        Me.DataGridViewTextBoxColumn1532.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn1532.Name = "DataGridViewTextBoxColumn1532"
        Me.DataGridViewTextBoxColumn1532.Width = 50
        '
        'DataGridViewCheckBoxColumn320
        '
        Me.DataGridViewCheckBoxColumn320.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn320.Name = "DataGridViewCheckBoxColumn320"
        Me.DataGridViewCheckBoxColumn320.Width = 50
        '
        'DataGridViewTextBoxColumn1533
        '
        Me.DataGridViewTextBoxColumn1533.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn1533.Name = "DataGridViewTextBoxColumn1533"
        '
        'DataGridViewTextBoxColumn1534
        '
        Me.DataGridViewTextBoxColumn1534.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1534.Name = "DataGridViewTextBoxColumn1534"
        '
        'DataGridViewTextBoxColumn1535
        '
        Me.DataGridViewTextBoxColumn1535.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn1535.Name = "DataGridViewTextBoxColumn1535"
        '
        'DataGridViewTextBoxColumn1536
        '
        Me.DataGridViewTextBoxColumn1536.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1536.Name = "DataGridViewTextBoxColumn1536"
        '
        'DataGridViewCheckBoxColumn321
        '
        Me.DataGridViewCheckBoxColumn321.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn321.Name = "DataGridViewCheckBoxColumn321"
        '
        'DataGridViewTextBoxColumn1537
        '
        Me.DataGridViewTextBoxColumn1537.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn1537.Name = "DataGridViewTextBoxColumn1537"
        Me.DataGridViewTextBoxColumn1537.Width = 150
        '
        'DataGridViewTextBoxColumn1538
        '
        Me.DataGridViewTextBoxColumn1538.HeaderText = "VersionSoftware"
        Me.DataGridViewTextBoxColumn1538.Name = "DataGridViewTextBoxColumn1538"
        Me.DataGridViewTextBoxColumn1538.Width = 150
        '
        'DataGridViewTextBoxColumn1539
        '
        Me.DataGridViewTextBoxColumn1539.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn1539.Name = "DataGridViewTextBoxColumn1539"
        Me.DataGridViewTextBoxColumn1539.Width = 50
    End Sub

#End Region


End Class
