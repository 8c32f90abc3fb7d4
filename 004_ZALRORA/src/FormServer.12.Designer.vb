Partial Class FormServer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        'DataGridViewTextBoxColumn1540
        '
        DataGridViewTextBoxColumn1540.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1540.Name = "DataGridViewTextBoxColumn1540"
        DataGridViewTextBoxColumn1540.Width = 50
        '
        'DataGridViewTextBoxColumn1541
        '
        DataGridViewTextBoxColumn1541.HeaderText = "Removed"
        DataGridViewTextBoxColumn1541.Name = "DataGridViewTextBoxColumn1541"
        DataGridViewTextBoxColumn1541.Width = 50
        '
        'DataGridViewCheckBoxColumn322
        '
        DataGridViewCheckBoxColumn322.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn322.Name = "DataGridViewCheckBoxColumn322"
        DataGridViewCheckBoxColumn322.Width = 50
        '
        'DataGridViewTextBoxColumn1542
        '
        DataGridViewTextBoxColumn1542.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1542.Name = "DataGridViewTextBoxColumn1542"
        '
        'DataGridViewTextBoxColumn1543
        '
        DataGridViewTextBoxColumn1543.HeaderText = "Name"
        DataGridViewTextBoxColumn1543.Name = "DataGridViewTextBoxColumn1543"
        '
        'DataGridViewTextBoxColumn1544
        '
        DataGridViewTextBoxColumn1544.HeaderText = "Memory"
        DataGridViewTextBoxColumn1544.Name = "DataGridViewTextBoxColumn1544"
        '
        'DataGridViewTextBoxColumn1545
        '
        DataGridViewTextBoxColumn1545.HeaderText = "Date"
        DataGridViewTextBoxColumn1545.Name = "DataGridViewTextBoxColumn1545"
        '
        'DataGridViewCheckBoxColumn323
        '
        DataGridViewCheckBoxColumn323.HeaderText = "Approved"
        DataGridViewCheckBoxColumn323.Name = "DataGridViewCheckBoxColumn323"
        '
        'DataGridViewTextBoxColumn1546
        '
        DataGridViewTextBoxColumn1546.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1546.Name = "DataGridViewTextBoxColumn1546"
        DataGridViewTextBoxColumn1546.Width = 150
        '
        'DataGridViewTextBoxColumn1547
        '
        DataGridViewTextBoxColumn1547.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1547.Name = "DataGridViewTextBoxColumn1547"
        DataGridViewTextBoxColumn1547.Width = 150
        '
        'DataGridViewTextBoxColumn1548
        '
        DataGridViewTextBoxColumn1548.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1548.Name = "DataGridViewTextBoxColumn1548"
        DataGridViewTextBoxColumn1548.Width = 50
        '
        'DataGridViewTextBoxColumn1549
        '
        DataGridViewTextBoxColumn1549.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1549.Name = "DataGridViewTextBoxColumn1549"
        DataGridViewTextBoxColumn1549.Width = 50
        '
        'DataGridViewTextBoxColumn1550
        '
        DataGridViewTextBoxColumn1550.HeaderText = "Removed"
        DataGridViewTextBoxColumn1550.Name = "DataGridViewTextBoxColumn1550"
        DataGridViewTextBoxColumn1550.Width = 50
        '
        'DataGridViewCheckBoxColumn324
        '
        DataGridViewCheckBoxColumn324.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn324.Name = "DataGridViewCheckBoxColumn324"
        DataGridViewCheckBoxColumn324.Width = 50
        '
        'DataGridViewTextBoxColumn1551
        '
        DataGridViewTextBoxColumn1551.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1551.Name = "DataGridViewTextBoxColumn1551"
        '
        'DataGridViewTextBoxColumn1552
        '
        DataGridViewTextBoxColumn1552.HeaderText = "Name"
        DataGridViewTextBoxColumn1552.Name = "DataGridViewTextBoxColumn1552"
        '
        'DataGridViewTextBoxColumn1553
        '
        DataGridViewTextBoxColumn1553.HeaderText = "Memory"
        DataGridViewTextBoxColumn1553.Name = "DataGridViewTextBoxColumn1553"
        '
        'DataGridViewTextBoxColumn1554
        '
        DataGridViewTextBoxColumn1554.HeaderText = "Date"
        DataGridViewTextBoxColumn1554.Name = "DataGridViewTextBoxColumn1554"
        '
        'DataGridViewCheckBoxColumn325
        '
        DataGridViewCheckBoxColumn325.HeaderText = "Approved"
        DataGridViewCheckBoxColumn325.Name = "DataGridViewCheckBoxColumn325"
        '
        'DataGridViewTextBoxColumn1555
        '
        DataGridViewTextBoxColumn1555.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1555.Name = "DataGridViewTextBoxColumn1555"
        DataGridViewTextBoxColumn1555.Width = 150
        '
        'DataGridViewTextBoxColumn1556
        '
        DataGridViewTextBoxColumn1556.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1556.Name = "DataGridViewTextBoxColumn1556"
        DataGridViewTextBoxColumn1556.Width = 150
        '
        'DataGridViewTextBoxColumn1557
        '
        DataGridViewTextBoxColumn1557.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1557.Name = "DataGridViewTextBoxColumn1557"
        DataGridViewTextBoxColumn1557.Width = 50
        '
        'DataGridViewTextBoxColumn1558
        '
        DataGridViewTextBoxColumn1558.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1558.Name = "DataGridViewTextBoxColumn1558"
        DataGridViewTextBoxColumn1558.Width = 50
        '
        'DataGridViewTextBoxColumn1559
        '
        DataGridViewTextBoxColumn1559.HeaderText = "Removed"
        DataGridViewTextBoxColumn1559.Name = "DataGridViewTextBoxColumn1559"
        DataGridViewTextBoxColumn1559.Width = 50
        '
        'DataGridViewCheckBoxColumn326
        '
        DataGridViewCheckBoxColumn326.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn326.Name = "DataGridViewCheckBoxColumn326"
        DataGridViewCheckBoxColumn326.Width = 50
        '
        'DataGridViewTextBoxColumn1560
        '
        DataGridViewTextBoxColumn1560.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1560.Name = "DataGridViewTextBoxColumn1560"
        '
        'DataGridViewTextBoxColumn1561
        '
        DataGridViewTextBoxColumn1561.HeaderText = "Name"
        DataGridViewTextBoxColumn1561.Name = "DataGridViewTextBoxColumn1561"
        '
        'DataGridViewTextBoxColumn1562
        '
        DataGridViewTextBoxColumn1562.HeaderText = "Memory"
        DataGridViewTextBoxColumn1562.Name = "DataGridViewTextBoxColumn1562"
        '
        'DataGridViewTextBoxColumn1563
        '
        DataGridViewTextBoxColumn1563.HeaderText = "Date"
        DataGridViewTextBoxColumn1563.Name = "DataGridViewTextBoxColumn1563"
        '
        'DataGridViewCheckBoxColumn327
        '
        DataGridViewCheckBoxColumn327.HeaderText = "Approved"
        DataGridViewCheckBoxColumn327.Name = "DataGridViewCheckBoxColumn327"
        '
        'DataGridViewTextBoxColumn1564
        '
        DataGridViewTextBoxColumn1564.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1564.Name = "DataGridViewTextBoxColumn1564"
        DataGridViewTextBoxColumn1564.Width = 150
        '
        'DataGridViewTextBoxColumn1565
        '
        DataGridViewTextBoxColumn1565.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1565.Name = "DataGridViewTextBoxColumn1565"
        DataGridViewTextBoxColumn1565.Width = 150
        '
        'DataGridViewTextBoxColumn1566
        '
        DataGridViewTextBoxColumn1566.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1566.Name = "DataGridViewTextBoxColumn1566"
        DataGridViewTextBoxColumn1566.Width = 50
        '
        'DataGridViewTextBoxColumn1567
        '
        DataGridViewTextBoxColumn1567.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1567.Name = "DataGridViewTextBoxColumn1567"
        DataGridViewTextBoxColumn1567.Width = 50
        '
        'DataGridViewTextBoxColumn1568
        '
        DataGridViewTextBoxColumn1568.HeaderText = "Removed"
        DataGridViewTextBoxColumn1568.Name = "DataGridViewTextBoxColumn1568"
        DataGridViewTextBoxColumn1568.Width = 50
        '
        'DataGridViewCheckBoxColumn328
        '
        DataGridViewCheckBoxColumn328.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn328.Name = "DataGridViewCheckBoxColumn328"
        DataGridViewCheckBoxColumn328.Width = 50
        '
        'DataGridViewTextBoxColumn1569
        '
        DataGridViewTextBoxColumn1569.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1569.Name = "DataGridViewTextBoxColumn1569"
        '
        'DataGridViewTextBoxColumn1570
        '
        DataGridViewTextBoxColumn1570.HeaderText = "Name"
        DataGridViewTextBoxColumn1570.Name = "DataGridViewTextBoxColumn1570"
        '
        'DataGridViewTextBoxColumn1571
        '
        DataGridViewTextBoxColumn1571.HeaderText = "Memory"
        DataGridViewTextBoxColumn1571.Name = "DataGridViewTextBoxColumn1571"
        '
        'DataGridViewTextBoxColumn1572
        '
        DataGridViewTextBoxColumn1572.HeaderText = "Date"
        DataGridViewTextBoxColumn1572.Name = "DataGridViewTextBoxColumn1572"
        '
        'DataGridViewCheckBoxColumn329
        '
        DataGridViewCheckBoxColumn329.HeaderText = "Approved"
        DataGridViewCheckBoxColumn329.Name = "DataGridViewCheckBoxColumn329"
        '
        'DataGridViewTextBoxColumn1573
        '
        DataGridViewTextBoxColumn1573.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1573.Name = "DataGridViewTextBoxColumn1573"
        DataGridViewTextBoxColumn1573.Width = 150
        '
        'DataGridViewTextBoxColumn1574
        '
        DataGridViewTextBoxColumn1574.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1574.Name = "DataGridViewTextBoxColumn1574"
        DataGridViewTextBoxColumn1574.Width = 150
        '
        'DataGridViewTextBoxColumn1575
        '
        DataGridViewTextBoxColumn1575.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1575.Name = "DataGridViewTextBoxColumn1575"
        DataGridViewTextBoxColumn1575.Width = 50
        '
        'DataGridViewTextBoxColumn1576
        '
        DataGridViewTextBoxColumn1576.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1576.Name = "DataGridViewTextBoxColumn1576"
        DataGridViewTextBoxColumn1576.Width = 50
        '
        'DataGridViewTextBoxColumn1577
        '
        DataGridViewTextBoxColumn1577.HeaderText = "Removed"
        DataGridViewTextBoxColumn1577.Name = "DataGridViewTextBoxColumn1577"
        DataGridViewTextBoxColumn1577.Width = 50
        '
        'DataGridViewCheckBoxColumn330
        '
        DataGridViewCheckBoxColumn330.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn330.Name = "DataGridViewCheckBoxColumn330"
        DataGridViewCheckBoxColumn330.Width = 50
        '
        'DataGridViewTextBoxColumn1578
        '
        DataGridViewTextBoxColumn1578.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1578.Name = "DataGridViewTextBoxColumn1578"
        '
        'DataGridViewTextBoxColumn1579
        '
        DataGridViewTextBoxColumn1579.HeaderText = "Name"
        DataGridViewTextBoxColumn1579.Name = "DataGridViewTextBoxColumn1579"
        '
        'DataGridViewTextBoxColumn1580
        '
        DataGridViewTextBoxColumn1580.HeaderText = "Memory"
        DataGridViewTextBoxColumn1580.Name = "DataGridViewTextBoxColumn1580"
        '
        'DataGridViewTextBoxColumn1581
        '
        DataGridViewTextBoxColumn1581.HeaderText = "Date"
        DataGridViewTextBoxColumn1581.Name = "DataGridViewTextBoxColumn1581"
        '
        'DataGridViewCheckBoxColumn331
        '
        DataGridViewCheckBoxColumn331.HeaderText = "Approved"
        DataGridViewCheckBoxColumn331.Name = "DataGridViewCheckBoxColumn331"
        '
        'DataGridViewTextBoxColumn1582
        '
        DataGridViewTextBoxColumn1582.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1582.Name = "DataGridViewTextBoxColumn1582"
        DataGridViewTextBoxColumn1582.Width = 150
        '
        'DataGridViewTextBoxColumn1583
        '
        DataGridViewTextBoxColumn1583.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1583.Name = "DataGridViewTextBoxColumn1583"
        DataGridViewTextBoxColumn1583.Width = 150
        '
        'DataGridViewTextBoxColumn1584
        '
        DataGridViewTextBoxColumn1584.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1584.Name = "DataGridViewTextBoxColumn1584"
        DataGridViewTextBoxColumn1584.Width = 50
        '
        'DataGridViewTextBoxColumn1585
        '
        DataGridViewTextBoxColumn1585.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1585.Name = "DataGridViewTextBoxColumn1585"
        DataGridViewTextBoxColumn1585.Width = 50
        '
        'DataGridViewTextBoxColumn1586
        '
        DataGridViewTextBoxColumn1586.HeaderText = "Removed"
        DataGridViewTextBoxColumn1586.Name = "DataGridViewTextBoxColumn1586"
        DataGridViewTextBoxColumn1586.Width = 50
        '
        'DataGridViewCheckBoxColumn332
        '
        DataGridViewCheckBoxColumn332.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn332.Name = "DataGridViewCheckBoxColumn332"
        DataGridViewCheckBoxColumn332.Width = 50
        '
        'DataGridViewTextBoxColumn1587
        '
        DataGridViewTextBoxColumn1587.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1587.Name = "DataGridViewTextBoxColumn1587"
        '
        'DataGridViewTextBoxColumn1588
        '
        DataGridViewTextBoxColumn1588.HeaderText = "Name"
        DataGridViewTextBoxColumn1588.Name = "DataGridViewTextBoxColumn1588"
        '
        'DataGridViewTextBoxColumn1589
        '
        DataGridViewTextBoxColumn1589.HeaderText = "Memory"
        DataGridViewTextBoxColumn1589.Name = "DataGridViewTextBoxColumn1589"
        '
        'DataGridViewTextBoxColumn1590
        '
        DataGridViewTextBoxColumn1590.HeaderText = "Date"
        DataGridViewTextBoxColumn1590.Name = "DataGridViewTextBoxColumn1590"
        '
        'DataGridViewCheckBoxColumn333
        '
        DataGridViewCheckBoxColumn333.HeaderText = "Approved"
        DataGridViewCheckBoxColumn333.Name = "DataGridViewCheckBoxColumn333"
        '
        'DataGridViewTextBoxColumn1591
        '
        DataGridViewTextBoxColumn1591.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1591.Name = "DataGridViewTextBoxColumn1591"
        DataGridViewTextBoxColumn1591.Width = 150
        '
        'DataGridViewTextBoxColumn1592
        '
        DataGridViewTextBoxColumn1592.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1592.Name = "DataGridViewTextBoxColumn1592"
        DataGridViewTextBoxColumn1592.Width = 150
        '
        'DataGridViewTextBoxColumn1593
        '
        DataGridViewTextBoxColumn1593.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1593.Name = "DataGridViewTextBoxColumn1593"
        DataGridViewTextBoxColumn1593.Width = 50
        '
        'DataGridViewTextBoxColumn1594
        '
        DataGridViewTextBoxColumn1594.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1594.Name = "DataGridViewTextBoxColumn1594"
        DataGridViewTextBoxColumn1594.Width = 50
        '
        'DataGridViewTextBoxColumn1595
        '
        DataGridViewTextBoxColumn1595.HeaderText = "Removed"
        DataGridViewTextBoxColumn1595.Name = "DataGridViewTextBoxColumn1595"
        DataGridViewTextBoxColumn1595.Width = 50
        '
        'DataGridViewCheckBoxColumn334
        '
        DataGridViewCheckBoxColumn334.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn334.Name = "DataGridViewCheckBoxColumn334"
        DataGridViewCheckBoxColumn334.Width = 50
        '
        'DataGridViewTextBoxColumn1596
        '
        DataGridViewTextBoxColumn1596.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1596.Name = "DataGridViewTextBoxColumn1596"
        '
        'DataGridViewTextBoxColumn1597
        '
        DataGridViewTextBoxColumn1597.HeaderText = "Name"
        DataGridViewTextBoxColumn1597.Name = "DataGridViewTextBoxColumn1597"
        '
        'DataGridViewTextBoxColumn1598
        '
        DataGridViewTextBoxColumn1598.HeaderText = "Memory"
        DataGridViewTextBoxColumn1598.Name = "DataGridViewTextBoxColumn1598"
        '
        'DataGridViewTextBoxColumn1599
        '
        DataGridViewTextBoxColumn1599.HeaderText = "Date"
        DataGridViewTextBoxColumn1599.Name = "DataGridViewTextBoxColumn1599"
        '
        'DataGridViewCheckBoxColumn335
        '
        DataGridViewCheckBoxColumn335.HeaderText = "Approved"
        DataGridViewCheckBoxColumn335.Name = "DataGridViewCheckBoxColumn335"
        '
        'DataGridViewTextBoxColumn1600
        '
        DataGridViewTextBoxColumn1600.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1600.Name = "DataGridViewTextBoxColumn1600"
        DataGridViewTextBoxColumn1600.Width = 150
        '
        'DataGridViewTextBoxColumn1601
        '
        DataGridViewTextBoxColumn1601.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1601.Name = "DataGridViewTextBoxColumn1601"
        DataGridViewTextBoxColumn1601.Width = 150
        '
        'DataGridViewTextBoxColumn1602
        '
        DataGridViewTextBoxColumn1602.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1602.Name = "DataGridViewTextBoxColumn1602"
        DataGridViewTextBoxColumn1602.Width = 50
        '
        'DataGridViewTextBoxColumn1603
        '
        DataGridViewTextBoxColumn1603.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1603.Name = "DataGridViewTextBoxColumn1603"
        DataGridViewTextBoxColumn1603.Width = 50
        '
        'DataGridViewTextBoxColumn1604
        '
        DataGridViewTextBoxColumn1604.HeaderText = "Removed"
        DataGridViewTextBoxColumn1604.Name = "DataGridViewTextBoxColumn1604"
        DataGridViewTextBoxColumn1604.Width = 50
        '
        'DataGridViewCheckBoxColumn336
        '
        DataGridViewCheckBoxColumn336.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn336.Name = "DataGridViewCheckBoxColumn336"
        DataGridViewCheckBoxColumn336.Width = 50
        '
        'DataGridViewTextBoxColumn1605
        '
        DataGridViewTextBoxColumn1605.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1605.Name = "DataGridViewTextBoxColumn1605"
        '
        'DataGridViewTextBoxColumn1606
        '
        DataGridViewTextBoxColumn1606.HeaderText = "Name"
        DataGridViewTextBoxColumn1606.Name = "DataGridViewTextBoxColumn1606"
        '
        'DataGridViewTextBoxColumn1607
        '
        DataGridViewTextBoxColumn1607.HeaderText = "Memory"
        DataGridViewTextBoxColumn1607.Name = "DataGridViewTextBoxColumn1607"
        '
        'DataGridViewTextBoxColumn1608
        '
        DataGridViewTextBoxColumn1608.HeaderText = "Date"
        DataGridViewTextBoxColumn1608.Name = "DataGridViewTextBoxColumn1608"
        '
        'DataGridViewCheckBoxColumn337
        '
        DataGridViewCheckBoxColumn337.HeaderText = "Approved"
        DataGridViewCheckBoxColumn337.Name = "DataGridViewCheckBoxColumn337"
        '
        'DataGridViewTextBoxColumn1609
        '
        DataGridViewTextBoxColumn1609.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1609.Name = "DataGridViewTextBoxColumn1609"
        DataGridViewTextBoxColumn1609.Width = 150
        '
        'DataGridViewTextBoxColumn1610
        '
        DataGridViewTextBoxColumn1610.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1610.Name = "DataGridViewTextBoxColumn1610"
        DataGridViewTextBoxColumn1610.Width = 150
        '
        'DataGridViewTextBoxColumn1611
        '
        DataGridViewTextBoxColumn1611.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1611.Name = "DataGridViewTextBoxColumn1611"
        DataGridViewTextBoxColumn1611.Width = 50
        '
        'DataGridViewTextBoxColumn1612
        '
        DataGridViewTextBoxColumn1612.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1612.Name = "DataGridViewTextBoxColumn1612"
        DataGridViewTextBoxColumn1612.Width = 50
        '
        'DataGridViewTextBoxColumn1613
        '
        DataGridViewTextBoxColumn1613.HeaderText = "Removed"
        DataGridViewTextBoxColumn1613.Name = "DataGridViewTextBoxColumn1613"
        DataGridViewTextBoxColumn1613.Width = 50
        '
        'DataGridViewCheckBoxColumn338
        '
        DataGridViewCheckBoxColumn338.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn338.Name = "DataGridViewCheckBoxColumn338"
        DataGridViewCheckBoxColumn338.Width = 50
        '
        'DataGridViewTextBoxColumn1614
        '
        DataGridViewTextBoxColumn1614.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1614.Name = "DataGridViewTextBoxColumn1614"
        '
        'DataGridViewTextBoxColumn1615
        '
        DataGridViewTextBoxColumn1615.HeaderText = "Name"
        DataGridViewTextBoxColumn1615.Name = "DataGridViewTextBoxColumn1615"
        '
        'DataGridViewTextBoxColumn1616
        '
        DataGridViewTextBoxColumn1616.HeaderText = "Memory"
        DataGridViewTextBoxColumn1616.Name = "DataGridViewTextBoxColumn1616"
        '
        'DataGridViewTextBoxColumn1617
        '
        DataGridViewTextBoxColumn1617.HeaderText = "Date"
        DataGridViewTextBoxColumn1617.Name = "DataGridViewTextBoxColumn1617"
        '
        'DataGridViewCheckBoxColumn339
        '
        DataGridViewCheckBoxColumn339.HeaderText = "Approved"
        DataGridViewCheckBoxColumn339.Name = "DataGridViewCheckBoxColumn339"
        '
        'DataGridViewTextBoxColumn1618
        '
        DataGridViewTextBoxColumn1618.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1618.Name = "DataGridViewTextBoxColumn1618"
        DataGridViewTextBoxColumn1618.Width = 150
        '
        'DataGridViewTextBoxColumn1619
        '
        DataGridViewTextBoxColumn1619.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1619.Name = "DataGridViewTextBoxColumn1619"
        DataGridViewTextBoxColumn1619.Width = 150
        '
        'DataGridViewTextBoxColumn1620
        '
        DataGridViewTextBoxColumn1620.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1620.Name = "DataGridViewTextBoxColumn1620"
        DataGridViewTextBoxColumn1620.Width = 50
        '
        'DataGridViewTextBoxColumn1621
        '
        DataGridViewTextBoxColumn1621.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1621.Name = "DataGridViewTextBoxColumn1621"
        DataGridViewTextBoxColumn1621.Width = 50
        '
        'DataGridViewTextBoxColumn1622
        '
        DataGridViewTextBoxColumn1622.HeaderText = "Removed"
        DataGridViewTextBoxColumn1622.Name = "DataGridViewTextBoxColumn1622"
        DataGridViewTextBoxColumn1622.Width = 50
        '
        'DataGridViewCheckBoxColumn340
        '
        DataGridViewCheckBoxColumn340.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn340.Name = "DataGridViewCheckBoxColumn340"
        DataGridViewCheckBoxColumn340.Width = 50
        '
        'DataGridViewTextBoxColumn1623
        '
        DataGridViewTextBoxColumn1623.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1623.Name = "DataGridViewTextBoxColumn1623"
        '
        'DataGridViewTextBoxColumn1624
        '
        DataGridViewTextBoxColumn1624.HeaderText = "Name"
        DataGridViewTextBoxColumn1624.Name = "DataGridViewTextBoxColumn1624"
        '
        'DataGridViewTextBoxColumn1625
        '
        DataGridViewTextBoxColumn1625.HeaderText = "Memory"
        DataGridViewTextBoxColumn1625.Name = "DataGridViewTextBoxColumn1625"
        '
        'DataGridViewTextBoxColumn1626
        '
        DataGridViewTextBoxColumn1626.HeaderText = "Date"
        DataGridViewTextBoxColumn1626.Name = "DataGridViewTextBoxColumn1626"
        '
        'DataGridViewCheckBoxColumn341
        '
        DataGridViewCheckBoxColumn341.HeaderText = "Approved"
        DataGridViewCheckBoxColumn341.Name = "DataGridViewCheckBoxColumn341"
        '
        'DataGridViewTextBoxColumn1627
        '
        DataGridViewTextBoxColumn1627.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1627.Name = "DataGridViewTextBoxColumn1627"
        DataGridViewTextBoxColumn1627.Width = 150
        '
        'DataGridViewTextBoxColumn1628
        '
        DataGridViewTextBoxColumn1628.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1628.Name = "DataGridViewTextBoxColumn1628"
        DataGridViewTextBoxColumn1628.Width = 150
        '
        'DataGridViewTextBoxColumn1629
        '
        DataGridViewTextBoxColumn1629.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1629.Name = "DataGridViewTextBoxColumn1629"
        DataGridViewTextBoxColumn1629.Width = 50
        '
        'DataGridViewTextBoxColumn1630
        '
        DataGridViewTextBoxColumn1630.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1630.Name = "DataGridViewTextBoxColumn1630"
        DataGridViewTextBoxColumn1630.Width = 50
        '
        'DataGridViewTextBoxColumn1631
        '
        DataGridViewTextBoxColumn1631.HeaderText = "Removed"
        DataGridViewTextBoxColumn1631.Name = "DataGridViewTextBoxColumn1631"
        DataGridViewTextBoxColumn1631.Width = 50
        '
        'DataGridViewCheckBoxColumn342
        '
        DataGridViewCheckBoxColumn342.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn342.Name = "DataGridViewCheckBoxColumn342"
        DataGridViewCheckBoxColumn342.Width = 50
        '
        'DataGridViewTextBoxColumn1632
        '
        DataGridViewTextBoxColumn1632.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1632.Name = "DataGridViewTextBoxColumn1632"
        '
        'DataGridViewTextBoxColumn1633
        '
        DataGridViewTextBoxColumn1633.HeaderText = "Name"
        DataGridViewTextBoxColumn1633.Name = "DataGridViewTextBoxColumn1633"
        '
        'DataGridViewTextBoxColumn1634
        '
        DataGridViewTextBoxColumn1634.HeaderText = "Memory"
        DataGridViewTextBoxColumn1634.Name = "DataGridViewTextBoxColumn1634"
        '
        'DataGridViewTextBoxColumn1635
        '
        DataGridViewTextBoxColumn1635.HeaderText = "Date"
        DataGridViewTextBoxColumn1635.Name = "DataGridViewTextBoxColumn1635"
        '
        'DataGridViewCheckBoxColumn343
        '
        DataGridViewCheckBoxColumn343.HeaderText = "Approved"
        DataGridViewCheckBoxColumn343.Name = "DataGridViewCheckBoxColumn343"
        '
        'DataGridViewTextBoxColumn1636
        '
        DataGridViewTextBoxColumn1636.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1636.Name = "DataGridViewTextBoxColumn1636"
        DataGridViewTextBoxColumn1636.Width = 150
        '
        'DataGridViewTextBoxColumn1637
        '
        DataGridViewTextBoxColumn1637.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1637.Name = "DataGridViewTextBoxColumn1637"
        DataGridViewTextBoxColumn1637.Width = 150
        '
        'DataGridViewTextBoxColumn1638
        '
        DataGridViewTextBoxColumn1638.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1638.Name = "DataGridViewTextBoxColumn1638"
        DataGridViewTextBoxColumn1638.Width = 50
        '
        'DataGridViewTextBoxColumn1639
        '
        DataGridViewTextBoxColumn1639.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1639.Name = "DataGridViewTextBoxColumn1639"
        DataGridViewTextBoxColumn1639.Width = 50
        '
        'DataGridViewTextBoxColumn1640
        '
        DataGridViewTextBoxColumn1640.HeaderText = "Removed"
        DataGridViewTextBoxColumn1640.Name = "DataGridViewTextBoxColumn1640"
        DataGridViewTextBoxColumn1640.Width = 50
        '
        'DataGridViewCheckBoxColumn344
        '
        DataGridViewCheckBoxColumn344.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn344.Name = "DataGridViewCheckBoxColumn344"
        DataGridViewCheckBoxColumn344.Width = 50
        '
        'DataGridViewTextBoxColumn1641
        '
        DataGridViewTextBoxColumn1641.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1641.Name = "DataGridViewTextBoxColumn1641"
        '
        'DataGridViewTextBoxColumn1642
        '
        DataGridViewTextBoxColumn1642.HeaderText = "Name"
        DataGridViewTextBoxColumn1642.Name = "DataGridViewTextBoxColumn1642"
        '
        'DataGridViewTextBoxColumn1643
        '
        DataGridViewTextBoxColumn1643.HeaderText = "Memory"
        DataGridViewTextBoxColumn1643.Name = "DataGridViewTextBoxColumn1643"
        '
        'DataGridViewTextBoxColumn1644
        '
        DataGridViewTextBoxColumn1644.HeaderText = "Date"
        DataGridViewTextBoxColumn1644.Name = "DataGridViewTextBoxColumn1644"
        '
        'DataGridViewCheckBoxColumn345
        '
        DataGridViewCheckBoxColumn345.HeaderText = "Approved"
        DataGridViewCheckBoxColumn345.Name = "DataGridViewCheckBoxColumn345"
        '
        'DataGridViewTextBoxColumn1645
        '
        DataGridViewTextBoxColumn1645.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1645.Name = "DataGridViewTextBoxColumn1645"
        DataGridViewTextBoxColumn1645.Width = 150
        '
        'DataGridViewTextBoxColumn1646
        '
        DataGridViewTextBoxColumn1646.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1646.Name = "DataGridViewTextBoxColumn1646"
        DataGridViewTextBoxColumn1646.Width = 150
        '
        'DataGridViewTextBoxColumn1647
        '
        DataGridViewTextBoxColumn1647.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1647.Name = "DataGridViewTextBoxColumn1647"
        DataGridViewTextBoxColumn1647.Width = 50
        '
        'DataGridViewTextBoxColumn1648
        '
        DataGridViewTextBoxColumn1648.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1648.Name = "DataGridViewTextBoxColumn1648"
        DataGridViewTextBoxColumn1648.Width = 50
        '
        'DataGridViewTextBoxColumn1649
        '
        DataGridViewTextBoxColumn1649.HeaderText = "Removed"
        DataGridViewTextBoxColumn1649.Name = "DataGridViewTextBoxColumn1649"
        DataGridViewTextBoxColumn1649.Width = 50
        '
        'DataGridViewCheckBoxColumn346
        '
        DataGridViewCheckBoxColumn346.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn346.Name = "DataGridViewCheckBoxColumn346"
        DataGridViewCheckBoxColumn346.Width = 50
        '
        'DataGridViewTextBoxColumn1650
        '
        DataGridViewTextBoxColumn1650.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1650.Name = "DataGridViewTextBoxColumn1650"
        '
        'DataGridViewTextBoxColumn1651
        '
        DataGridViewTextBoxColumn1651.HeaderText = "Name"
        DataGridViewTextBoxColumn1651.Name = "DataGridViewTextBoxColumn1651"
        '
        'DataGridViewTextBoxColumn1652
        '
        DataGridViewTextBoxColumn1652.HeaderText = "Memory"
        DataGridViewTextBoxColumn1652.Name = "DataGridViewTextBoxColumn1652"
        '
        'DataGridViewTextBoxColumn1653
        '
        DataGridViewTextBoxColumn1653.HeaderText = "Date"
        DataGridViewTextBoxColumn1653.Name = "DataGridViewTextBoxColumn1653"
        '
        'DataGridViewCheckBoxColumn347
        '
        DataGridViewCheckBoxColumn347.HeaderText = "Approved"
        DataGridViewCheckBoxColumn347.Name = "DataGridViewCheckBoxColumn347"
        '
        'DataGridViewTextBoxColumn1654
        '
        DataGridViewTextBoxColumn1654.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1654.Name = "DataGridViewTextBoxColumn1654"
        DataGridViewTextBoxColumn1654.Width = 150
        '
        'DataGridViewTextBoxColumn1655
        '
        DataGridViewTextBoxColumn1655.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1655.Name = "DataGridViewTextBoxColumn1655"
        DataGridViewTextBoxColumn1655.Width = 150
        '
        'DataGridViewTextBoxColumn1656
        '
        DataGridViewTextBoxColumn1656.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1656.Name = "DataGridViewTextBoxColumn1656"
        DataGridViewTextBoxColumn1656.Width = 50
        '
        'DataGridViewTextBoxColumn1657
        '
        DataGridViewTextBoxColumn1657.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1657.Name = "DataGridViewTextBoxColumn1657"
        DataGridViewTextBoxColumn1657.Width = 50
        '
        'DataGridViewTextBoxColumn1658
        '
        DataGridViewTextBoxColumn1658.HeaderText = "Removed"
        DataGridViewTextBoxColumn1658.Name = "DataGridViewTextBoxColumn1658"
        DataGridViewTextBoxColumn1658.Width = 50
        '
        'DataGridViewCheckBoxColumn348
        '
        DataGridViewCheckBoxColumn348.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn348.Name = "DataGridViewCheckBoxColumn348"
        DataGridViewCheckBoxColumn348.Width = 50
        '
        'DataGridViewTextBoxColumn1659
        '
        DataGridViewTextBoxColumn1659.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1659.Name = "DataGridViewTextBoxColumn1659"
        '
        'DataGridViewTextBoxColumn1660
        '
        DataGridViewTextBoxColumn1660.HeaderText = "Name"
        DataGridViewTextBoxColumn1660.Name = "DataGridViewTextBoxColumn1660"
        '
        'DataGridViewTextBoxColumn1661
        '
        DataGridViewTextBoxColumn1661.HeaderText = "Memory"
        DataGridViewTextBoxColumn1661.Name = "DataGridViewTextBoxColumn1661"
        '
        'DataGridViewTextBoxColumn1662
        '
        DataGridViewTextBoxColumn1662.HeaderText = "Date"
        DataGridViewTextBoxColumn1662.Name = "DataGridViewTextBoxColumn1662"
        '
        'DataGridViewCheckBoxColumn349
        '
        DataGridViewCheckBoxColumn349.HeaderText = "Approved"
        DataGridViewCheckBoxColumn349.Name = "DataGridViewCheckBoxColumn349"
        '
        'DataGridViewTextBoxColumn1663
        '
        DataGridViewTextBoxColumn1663.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1663.Name = "DataGridViewTextBoxColumn1663"
        DataGridViewTextBoxColumn1663.Width = 150
        '
        'DataGridViewTextBoxColumn1664
        '
        DataGridViewTextBoxColumn1664.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1664.Name = "DataGridViewTextBoxColumn1664"
        DataGridViewTextBoxColumn1664.Width = 150
        '
        'DataGridViewTextBoxColumn1665
        '
        DataGridViewTextBoxColumn1665.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1665.Name = "DataGridViewTextBoxColumn1665"
        DataGridViewTextBoxColumn1665.Width = 50
        '
        'DataGridViewTextBoxColumn1666
        '
        DataGridViewTextBoxColumn1666.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1666.Name = "DataGridViewTextBoxColumn1666"
        DataGridViewTextBoxColumn1666.Width = 50
        '
        'DataGridViewTextBoxColumn1667
        '
        DataGridViewTextBoxColumn1667.HeaderText = "Removed"
        DataGridViewTextBoxColumn1667.Name = "DataGridViewTextBoxColumn1667"
        DataGridViewTextBoxColumn1667.Width = 50
        '
        'DataGridViewCheckBoxColumn350
        '
        DataGridViewCheckBoxColumn350.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn350.Name = "DataGridViewCheckBoxColumn350"
        DataGridViewCheckBoxColumn350.Width = 50
        '
        'DataGridViewTextBoxColumn1668
        '
        DataGridViewTextBoxColumn1668.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1668.Name = "DataGridViewTextBoxColumn1668"
        '
        'DataGridViewTextBoxColumn1669
        '
        DataGridViewTextBoxColumn1669.HeaderText = "Name"
        DataGridViewTextBoxColumn1669.Name = "DataGridViewTextBoxColumn1669"
        '
        'DataGridViewTextBoxColumn1670
        '
        DataGridViewTextBoxColumn1670.HeaderText = "Memory"
        DataGridViewTextBoxColumn1670.Name = "DataGridViewTextBoxColumn1670"
        '
        'DataGridViewTextBoxColumn1671
        '
        DataGridViewTextBoxColumn1671.HeaderText = "Date"
        DataGridViewTextBoxColumn1671.Name = "DataGridViewTextBoxColumn1671"
        '
        'DataGridViewCheckBoxColumn351
        '
        DataGridViewCheckBoxColumn351.HeaderText = "Approved"
        DataGridViewCheckBoxColumn351.Name = "DataGridViewCheckBoxColumn351"
        '
        'DataGridViewTextBoxColumn1672
        '
        DataGridViewTextBoxColumn1672.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1672.Name = "DataGridViewTextBoxColumn1672"
        DataGridViewTextBoxColumn1672.Width = 150
        '
        'DataGridViewTextBoxColumn1673
        '
        DataGridViewTextBoxColumn1673.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1673.Name = "DataGridViewTextBoxColumn1673"
        DataGridViewTextBoxColumn1673.Width = 150
        '
        'DataGridViewTextBoxColumn1674
        '
        DataGridViewTextBoxColumn1674.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1674.Name = "DataGridViewTextBoxColumn1674"
        DataGridViewTextBoxColumn1674.Width = 50
        '
        'DataGridViewTextBoxColumn1675
        '
        DataGridViewTextBoxColumn1675.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1675.Name = "DataGridViewTextBoxColumn1675"
        DataGridViewTextBoxColumn1675.Width = 50
        '
        'DataGridViewTextBoxColumn1676
        '
        DataGridViewTextBoxColumn1676.HeaderText = "Removed"
        DataGridViewTextBoxColumn1676.Name = "DataGridViewTextBoxColumn1676"
        DataGridViewTextBoxColumn1676.Width = 50
        '
        'DataGridViewCheckBoxColumn352
        '
        DataGridViewCheckBoxColumn352.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn352.Name = "DataGridViewCheckBoxColumn352"
        DataGridViewCheckBoxColumn352.Width = 50
        '
        'DataGridViewTextBoxColumn1677
        '
        DataGridViewTextBoxColumn1677.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1677.Name = "DataGridViewTextBoxColumn1677"
        '
        'DataGridViewTextBoxColumn1678
        '
        DataGridViewTextBoxColumn1678.HeaderText = "Name"
        DataGridViewTextBoxColumn1678.Name = "DataGridViewTextBoxColumn1678"
        '
        'DataGridViewTextBoxColumn1679
        '
        DataGridViewTextBoxColumn1679.HeaderText = "Memory"
        DataGridViewTextBoxColumn1679.Name = "DataGridViewTextBoxColumn1679"
        '
        'DataGridViewTextBoxColumn1680
        '
        DataGridViewTextBoxColumn1680.HeaderText = "Date"
        DataGridViewTextBoxColumn1680.Name = "DataGridViewTextBoxColumn1680"
        '
        'DataGridViewCheckBoxColumn353
        '
        DataGridViewCheckBoxColumn353.HeaderText = "Approved"
        DataGridViewCheckBoxColumn353.Name = "DataGridViewCheckBoxColumn353"
        '
        'DataGridViewTextBoxColumn1681
        '
        DataGridViewTextBoxColumn1681.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1681.Name = "DataGridViewTextBoxColumn1681"
        DataGridViewTextBoxColumn1681.Width = 150
        '
        'DataGridViewTextBoxColumn1682
        '
        DataGridViewTextBoxColumn1682.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1682.Name = "DataGridViewTextBoxColumn1682"
        DataGridViewTextBoxColumn1682.Width = 150
        '
        'DataGridViewTextBoxColumn1683
        '
        DataGridViewTextBoxColumn1683.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1683.Name = "DataGridViewTextBoxColumn1683"
        DataGridViewTextBoxColumn1683.Width = 50
        '
        'DataGridViewTextBoxColumn1684
        '
        DataGridViewTextBoxColumn1684.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1684.Name = "DataGridViewTextBoxColumn1684"
        DataGridViewTextBoxColumn1684.Width = 50
        '
        'DataGridViewTextBoxColumn1685
        '
        DataGridViewTextBoxColumn1685.HeaderText = "Removed"
        DataGridViewTextBoxColumn1685.Name = "DataGridViewTextBoxColumn1685"
        DataGridViewTextBoxColumn1685.Width = 50
        '
        'DataGridViewCheckBoxColumn354
        '
        DataGridViewCheckBoxColumn354.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn354.Name = "DataGridViewCheckBoxColumn354"
        DataGridViewCheckBoxColumn354.Width = 50
        '
        'DataGridViewTextBoxColumn1686
        '
        DataGridViewTextBoxColumn1686.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1686.Name = "DataGridViewTextBoxColumn1686"
        '
        'DataGridViewTextBoxColumn1687
        '
        DataGridViewTextBoxColumn1687.HeaderText = "Name"
        DataGridViewTextBoxColumn1687.Name = "DataGridViewTextBoxColumn1687"
        '
        'DataGridViewTextBoxColumn1688
        '
        DataGridViewTextBoxColumn1688.HeaderText = "Memory"
        DataGridViewTextBoxColumn1688.Name = "DataGridViewTextBoxColumn1688"
        '
        'DataGridViewTextBoxColumn1689
        '
        DataGridViewTextBoxColumn1689.HeaderText = "Date"
        DataGridViewTextBoxColumn1689.Name = "DataGridViewTextBoxColumn1689"
        '
        'DataGridViewCheckBoxColumn355
        '
        DataGridViewCheckBoxColumn355.HeaderText = "Approved"
        DataGridViewCheckBoxColumn355.Name = "DataGridViewCheckBoxColumn355"
        '
        'DataGridViewTextBoxColumn1690
        '
        DataGridViewTextBoxColumn1690.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1690.Name = "DataGridViewTextBoxColumn1690"
        DataGridViewTextBoxColumn1690.Width = 150
        '
        'DataGridViewTextBoxColumn1691
        '
        DataGridViewTextBoxColumn1691.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1691.Name = "DataGridViewTextBoxColumn1691"
        DataGridViewTextBoxColumn1691.Width = 150
        '
        'DataGridViewTextBoxColumn1692
        '
        DataGridViewTextBoxColumn1692.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1692.Name = "DataGridViewTextBoxColumn1692"
        DataGridViewTextBoxColumn1692.Width = 50
        '
        'DataGridViewTextBoxColumn1693
        '
        DataGridViewTextBoxColumn1693.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1693.Name = "DataGridViewTextBoxColumn1693"
        DataGridViewTextBoxColumn1693.Width = 50
        '
        'DataGridViewTextBoxColumn1694
        '
        DataGridViewTextBoxColumn1694.HeaderText = "Removed"
        DataGridViewTextBoxColumn1694.Name = "DataGridViewTextBoxColumn1694"
        DataGridViewTextBoxColumn1694.Width = 50
        '
        'DataGridViewCheckBoxColumn356
        '
        DataGridViewCheckBoxColumn356.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn356.Name = "DataGridViewCheckBoxColumn356"
        DataGridViewCheckBoxColumn356.Width = 50
        '
        'DataGridViewTextBoxColumn1695
        '
        DataGridViewTextBoxColumn1695.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1695.Name = "DataGridViewTextBoxColumn1695"
        '
        'DataGridViewTextBoxColumn1696
        '
        DataGridViewTextBoxColumn1696.HeaderText = "Name"
        DataGridViewTextBoxColumn1696.Name = "DataGridViewTextBoxColumn1696"
        '
        'DataGridViewTextBoxColumn1697
        '
        DataGridViewTextBoxColumn1697.HeaderText = "Memory"
        DataGridViewTextBoxColumn1697.Name = "DataGridViewTextBoxColumn1697"
        '
        'DataGridViewTextBoxColumn1698
        '
        DataGridViewTextBoxColumn1698.HeaderText = "Date"
        DataGridViewTextBoxColumn1698.Name = "DataGridViewTextBoxColumn1698"
        '
        'DataGridViewCheckBoxColumn357
        '
        DataGridViewCheckBoxColumn357.HeaderText = "Approved"
        DataGridViewCheckBoxColumn357.Name = "DataGridViewCheckBoxColumn357"
        '
        'DataGridViewTextBoxColumn1699
        '
        DataGridViewTextBoxColumn1699.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1699.Name = "DataGridViewTextBoxColumn1699"
        DataGridViewTextBoxColumn1699.Width = 150
        '
        'DataGridViewTextBoxColumn1700
        '
        DataGridViewTextBoxColumn1700.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1700.Name = "DataGridViewTextBoxColumn1700"
        DataGridViewTextBoxColumn1700.Width = 150
        '
        'DataGridViewTextBoxColumn1701
        '
        DataGridViewTextBoxColumn1701.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1701.Name = "DataGridViewTextBoxColumn1701"
        DataGridViewTextBoxColumn1701.Width = 50
        '
        'DataGridViewTextBoxColumn1702
        '
        DataGridViewTextBoxColumn1702.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1702.Name = "DataGridViewTextBoxColumn1702"
        DataGridViewTextBoxColumn1702.Width = 50
        '
        'DataGridViewTextBoxColumn1703
        '
        DataGridViewTextBoxColumn1703.HeaderText = "Removed"
        DataGridViewTextBoxColumn1703.Name = "DataGridViewTextBoxColumn1703"
        DataGridViewTextBoxColumn1703.Width = 50
        '
        'DataGridViewCheckBoxColumn358
        '
        DataGridViewCheckBoxColumn358.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn358.Name = "DataGridViewCheckBoxColumn358"
        DataGridViewCheckBoxColumn358.Width = 50
        '
        'DataGridViewTextBoxColumn1704
        '
        DataGridViewTextBoxColumn1704.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1704.Name = "DataGridViewTextBoxColumn1704"
        '
        'DataGridViewTextBoxColumn1705
        '
        DataGridViewTextBoxColumn1705.HeaderText = "Name"
        DataGridViewTextBoxColumn1705.Name = "DataGridViewTextBoxColumn1705"
        '
        'DataGridViewTextBoxColumn1706
        '
        DataGridViewTextBoxColumn1706.HeaderText = "Memory"
        DataGridViewTextBoxColumn1706.Name = "DataGridViewTextBoxColumn1706"
        '
        'DataGridViewTextBoxColumn1707
        '
        DataGridViewTextBoxColumn1707.HeaderText = "Date"
        DataGridViewTextBoxColumn1707.Name = "DataGridViewTextBoxColumn1707"
        '
        'DataGridViewCheckBoxColumn359
        '
        DataGridViewCheckBoxColumn359.HeaderText = "Approved"
        DataGridViewCheckBoxColumn359.Name = "DataGridViewCheckBoxColumn359"
        '
        'DataGridViewTextBoxColumn1708
        '
        DataGridViewTextBoxColumn1708.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1708.Name = "DataGridViewTextBoxColumn1708"
        DataGridViewTextBoxColumn1708.Width = 150
        '
        'DataGridViewTextBoxColumn1709
        '
        DataGridViewTextBoxColumn1709.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1709.Name = "DataGridViewTextBoxColumn1709"
        DataGridViewTextBoxColumn1709.Width = 150
        '
        'DataGridViewTextBoxColumn1710
        '
        DataGridViewTextBoxColumn1710.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1710.Name = "DataGridViewTextBoxColumn1710"
        DataGridViewTextBoxColumn1710.Width = 50
        '
        'DataGridViewTextBoxColumn1711
        '
        DataGridViewTextBoxColumn1711.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1711.Name = "DataGridViewTextBoxColumn1711"
        DataGridViewTextBoxColumn1711.Width = 50
        '
        'DataGridViewTextBoxColumn1712
        '
        DataGridViewTextBoxColumn1712.HeaderText = "Removed"
        DataGridViewTextBoxColumn1712.Name = "DataGridViewTextBoxColumn1712"
        DataGridViewTextBoxColumn1712.Width = 50
        '
        'DataGridViewCheckBoxColumn360
        '
        DataGridViewCheckBoxColumn360.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn360.Name = "DataGridViewCheckBoxColumn360"
        DataGridViewCheckBoxColumn360.Width = 50
        '
        'DataGridViewTextBoxColumn1713
        '
        DataGridViewTextBoxColumn1713.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1713.Name = "DataGridViewTextBoxColumn1713"
        '
        'DataGridViewTextBoxColumn1714
        '
        DataGridViewTextBoxColumn1714.HeaderText = "Name"
        DataGridViewTextBoxColumn1714.Name = "DataGridViewTextBoxColumn1714"
        '
        'DataGridViewTextBoxColumn1715
        '
        DataGridViewTextBoxColumn1715.HeaderText = "Memory"
        DataGridViewTextBoxColumn1715.Name = "DataGridViewTextBoxColumn1715"
        '
        'DataGridViewTextBoxColumn1716
        '
        DataGridViewTextBoxColumn1716.HeaderText = "Date"
        DataGridViewTextBoxColumn1716.Name = "DataGridViewTextBoxColumn1716"
        '
        'DataGridViewCheckBoxColumn361
        '
        DataGridViewCheckBoxColumn361.HeaderText = "Approved"
        DataGridViewCheckBoxColumn361.Name = "DataGridViewCheckBoxColumn361"
        '
        'DataGridViewTextBoxColumn1717
        '
        DataGridViewTextBoxColumn1717.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1717.Name = "DataGridViewTextBoxColumn1717"
        DataGridViewTextBoxColumn1717.Width = 150
        '
        'DataGridViewTextBoxColumn1718
        '
        DataGridViewTextBoxColumn1718.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1718.Name = "DataGridViewTextBoxColumn1718"
        DataGridViewTextBoxColumn1718.Width = 150
        '
        'DataGridViewTextBoxColumn1719
        '
        DataGridViewTextBoxColumn1719.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1719.Name = "DataGridViewTextBoxColumn1719"
        DataGridViewTextBoxColumn1719.Width = 50
        '
        'DataGridViewTextBoxColumn1720
        '
        DataGridViewTextBoxColumn1720.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1720.Name = "DataGridViewTextBoxColumn1720"
        DataGridViewTextBoxColumn1720.Width = 50
        '
        'DataGridViewTextBoxColumn1721
        '
        DataGridViewTextBoxColumn1721.HeaderText = "Removed"
        DataGridViewTextBoxColumn1721.Name = "DataGridViewTextBoxColumn1721"
        DataGridViewTextBoxColumn1721.Width = 50
        '
        'DataGridViewCheckBoxColumn362
        '
        DataGridViewCheckBoxColumn362.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn362.Name = "DataGridViewCheckBoxColumn362"
        DataGridViewCheckBoxColumn362.Width = 50
        '
        'DataGridViewTextBoxColumn1722
        '
        DataGridViewTextBoxColumn1722.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1722.Name = "DataGridViewTextBoxColumn1722"
        '
        'DataGridViewTextBoxColumn1723
        '
        DataGridViewTextBoxColumn1723.HeaderText = "Name"
        DataGridViewTextBoxColumn1723.Name = "DataGridViewTextBoxColumn1723"
        '
        'DataGridViewTextBoxColumn1724
        '
        DataGridViewTextBoxColumn1724.HeaderText = "Memory"
        DataGridViewTextBoxColumn1724.Name = "DataGridViewTextBoxColumn1724"
        '
        'DataGridViewTextBoxColumn1725
        '
        DataGridViewTextBoxColumn1725.HeaderText = "Date"
        DataGridViewTextBoxColumn1725.Name = "DataGridViewTextBoxColumn1725"
        '
        'DataGridViewCheckBoxColumn363
        '
        DataGridViewCheckBoxColumn363.HeaderText = "Approved"
        DataGridViewCheckBoxColumn363.Name = "DataGridViewCheckBoxColumn363"
        '
        'DataGridViewTextBoxColumn1726
        '
        DataGridViewTextBoxColumn1726.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1726.Name = "DataGridViewTextBoxColumn1726"
        DataGridViewTextBoxColumn1726.Width = 150
        '
        'DataGridViewTextBoxColumn1727
        '
        DataGridViewTextBoxColumn1727.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1727.Name = "DataGridViewTextBoxColumn1727"
        DataGridViewTextBoxColumn1727.Width = 150
        '
        'DataGridViewTextBoxColumn1728
        '
        DataGridViewTextBoxColumn1728.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1728.Name = "DataGridViewTextBoxColumn1728"
        DataGridViewTextBoxColumn1728.Width = 50
        '
        'DataGridViewTextBoxColumn1729
        '
        DataGridViewTextBoxColumn1729.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1729.Name = "DataGridViewTextBoxColumn1729"
        DataGridViewTextBoxColumn1729.Width = 50
        '
        'DataGridViewTextBoxColumn1730
        '
        DataGridViewTextBoxColumn1730.HeaderText = "Removed"
        DataGridViewTextBoxColumn1730.Name = "DataGridViewTextBoxColumn1730"
        DataGridViewTextBoxColumn1730.Width = 50
        '
        'DataGridViewCheckBoxColumn364
        '
        DataGridViewCheckBoxColumn364.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn364.Name = "DataGridViewCheckBoxColumn364"
        DataGridViewCheckBoxColumn364.Width = 50
        '
        'DataGridViewTextBoxColumn1731
        '
        DataGridViewTextBoxColumn1731.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1731.Name = "DataGridViewTextBoxColumn1731"
        '
        'DataGridViewTextBoxColumn1732
        '
        DataGridViewTextBoxColumn1732.HeaderText = "Name"
        DataGridViewTextBoxColumn1732.Name = "DataGridViewTextBoxColumn1732"
        '
        'DataGridViewTextBoxColumn1733
        '
        DataGridViewTextBoxColumn1733.HeaderText = "Memory"
        DataGridViewTextBoxColumn1733.Name = "DataGridViewTextBoxColumn1733"
        '
        'DataGridViewTextBoxColumn1734
        '
        DataGridViewTextBoxColumn1734.HeaderText = "Date"
        DataGridViewTextBoxColumn1734.Name = "DataGridViewTextBoxColumn1734"
        '
        'DataGridViewCheckBoxColumn365
        '
        DataGridViewCheckBoxColumn365.HeaderText = "Approved"
        DataGridViewCheckBoxColumn365.Name = "DataGridViewCheckBoxColumn365"
        '
        'DataGridViewTextBoxColumn1735
        '
        DataGridViewTextBoxColumn1735.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1735.Name = "DataGridViewTextBoxColumn1735"
        DataGridViewTextBoxColumn1735.Width = 150
        '
        'DataGridViewTextBoxColumn1736
        '
        DataGridViewTextBoxColumn1736.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1736.Name = "DataGridViewTextBoxColumn1736"
        DataGridViewTextBoxColumn1736.Width = 150
        '
        'DataGridViewTextBoxColumn1737
        '
        DataGridViewTextBoxColumn1737.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1737.Name = "DataGridViewTextBoxColumn1737"
        DataGridViewTextBoxColumn1737.Width = 50
        '
        'DataGridViewTextBoxColumn1738
        '
        DataGridViewTextBoxColumn1738.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1738.Name = "DataGridViewTextBoxColumn1738"
        DataGridViewTextBoxColumn1738.Width = 50
        '
        'DataGridViewTextBoxColumn1739
        '
        DataGridViewTextBoxColumn1739.HeaderText = "Removed"
        DataGridViewTextBoxColumn1739.Name = "DataGridViewTextBoxColumn1739"
        DataGridViewTextBoxColumn1739.Width = 50
        '
        'DataGridViewCheckBoxColumn366
        '
        DataGridViewCheckBoxColumn366.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn366.Name = "DataGridViewCheckBoxColumn366"
        DataGridViewCheckBoxColumn366.Width = 50
        '
        'DataGridViewTextBoxColumn1740
        '
        DataGridViewTextBoxColumn1740.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1740.Name = "DataGridViewTextBoxColumn1740"
        '
        'DataGridViewTextBoxColumn1741
        '
        DataGridViewTextBoxColumn1741.HeaderText = "Name"
        DataGridViewTextBoxColumn1741.Name = "DataGridViewTextBoxColumn1741"
        '
        'DataGridViewTextBoxColumn1742
        '
        DataGridViewTextBoxColumn1742.HeaderText = "Memory"
        DataGridViewTextBoxColumn1742.Name = "DataGridViewTextBoxColumn1742"
        '
        'DataGridViewTextBoxColumn1743
        '
        DataGridViewTextBoxColumn1743.HeaderText = "Date"
        DataGridViewTextBoxColumn1743.Name = "DataGridViewTextBoxColumn1743"
        '
        'DataGridViewCheckBoxColumn367
        '
        DataGridViewCheckBoxColumn367.HeaderText = "Approved"
        DataGridViewCheckBoxColumn367.Name = "DataGridViewCheckBoxColumn367"
        '
        'DataGridViewTextBoxColumn1744
        '
        DataGridViewTextBoxColumn1744.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1744.Name = "DataGridViewTextBoxColumn1744"
        DataGridViewTextBoxColumn1744.Width = 150
        '
        'DataGridViewTextBoxColumn1745
        '
        DataGridViewTextBoxColumn1745.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1745.Name = "DataGridViewTextBoxColumn1745"
        DataGridViewTextBoxColumn1745.Width = 150
        '
        'DataGridViewTextBoxColumn1746
        '
        DataGridViewTextBoxColumn1746.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1746.Name = "DataGridViewTextBoxColumn1746"
        DataGridViewTextBoxColumn1746.Width = 50
        '
        'DataGridViewTextBoxColumn1747
        '
        DataGridViewTextBoxColumn1747.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1747.Name = "DataGridViewTextBoxColumn1747"
        DataGridViewTextBoxColumn1747.Width = 50
        '
        'DataGridViewTextBoxColumn1748
        '
        DataGridViewTextBoxColumn1748.HeaderText = "Removed"
        DataGridViewTextBoxColumn1748.Name = "DataGridViewTextBoxColumn1748"
        DataGridViewTextBoxColumn1748.Width = 50
        '
        'DataGridViewCheckBoxColumn368
        '
        DataGridViewCheckBoxColumn368.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn368.Name = "DataGridViewCheckBoxColumn368"
        DataGridViewCheckBoxColumn368.Width = 50
        '
        'DataGridViewTextBoxColumn1749
        '
        DataGridViewTextBoxColumn1749.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1749.Name = "DataGridViewTextBoxColumn1749"
        '
        'DataGridViewTextBoxColumn1750
        '
        DataGridViewTextBoxColumn1750.HeaderText = "Name"
        DataGridViewTextBoxColumn1750.Name = "DataGridViewTextBoxColumn1750"
        '
        'DataGridViewTextBoxColumn1751
        '
        DataGridViewTextBoxColumn1751.HeaderText = "Memory"
        DataGridViewTextBoxColumn1751.Name = "DataGridViewTextBoxColumn1751"
        '
        'DataGridViewTextBoxColumn1752
        '
        DataGridViewTextBoxColumn1752.HeaderText = "Date"
        DataGridViewTextBoxColumn1752.Name = "DataGridViewTextBoxColumn1752"
        '
        'DataGridViewCheckBoxColumn369
        '
        DataGridViewCheckBoxColumn369.HeaderText = "Approved"
        DataGridViewCheckBoxColumn369.Name = "DataGridViewCheckBoxColumn369"
        '
        'DataGridViewTextBoxColumn1753
        '
        DataGridViewTextBoxColumn1753.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1753.Name = "DataGridViewTextBoxColumn1753"
        DataGridViewTextBoxColumn1753.Width = 150
        '
        'DataGridViewTextBoxColumn1754
        '
        DataGridViewTextBoxColumn1754.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1754.Name = "DataGridViewTextBoxColumn1754"
        DataGridViewTextBoxColumn1754.Width = 150
        '
        'DataGridViewTextBoxColumn1755
        '
        DataGridViewTextBoxColumn1755.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1755.Name = "DataGridViewTextBoxColumn1755"
        DataGridViewTextBoxColumn1755.Width = 50
        '
        'DataGridViewTextBoxColumn1756
        '
        DataGridViewTextBoxColumn1756.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1756.Name = "DataGridViewTextBoxColumn1756"
        DataGridViewTextBoxColumn1756.Width = 50
        '
        'DataGridViewTextBoxColumn1757
        '
        DataGridViewTextBoxColumn1757.HeaderText = "Removed"
        DataGridViewTextBoxColumn1757.Name = "DataGridViewTextBoxColumn1757"
        DataGridViewTextBoxColumn1757.Width = 50
        '
        'DataGridViewCheckBoxColumn370
        '
        DataGridViewCheckBoxColumn370.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn370.Name = "DataGridViewCheckBoxColumn370"
        DataGridViewCheckBoxColumn370.Width = 50
        '
        'DataGridViewTextBoxColumn1758
        '
        DataGridViewTextBoxColumn1758.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1758.Name = "DataGridViewTextBoxColumn1758"
        '
        'DataGridViewTextBoxColumn1759
        '
        DataGridViewTextBoxColumn1759.HeaderText = "Name"
        DataGridViewTextBoxColumn1759.Name = "DataGridViewTextBoxColumn1759"
        '
        'DataGridViewTextBoxColumn1760
        '
        DataGridViewTextBoxColumn1760.HeaderText = "Memory"
        DataGridViewTextBoxColumn1760.Name = "DataGridViewTextBoxColumn1760"
        '
        'DataGridViewTextBoxColumn1761
        '
        DataGridViewTextBoxColumn1761.HeaderText = "Date"
        DataGridViewTextBoxColumn1761.Name = "DataGridViewTextBoxColumn1761"
        '
        'DataGridViewCheckBoxColumn371
        '
        DataGridViewCheckBoxColumn371.HeaderText = "Approved"
        DataGridViewCheckBoxColumn371.Name = "DataGridViewCheckBoxColumn371"
        '
        'DataGridViewTextBoxColumn1762
        '
        DataGridViewTextBoxColumn1762.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1762.Name = "DataGridViewTextBoxColumn1762"
        DataGridViewTextBoxColumn1762.Width = 150
        '
        'DataGridViewTextBoxColumn1763
        '
        DataGridViewTextBoxColumn1763.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1763.Name = "DataGridViewTextBoxColumn1763"
        DataGridViewTextBoxColumn1763.Width = 150
        '
        'DataGridViewTextBoxColumn1764
        '
        DataGridViewTextBoxColumn1764.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1764.Name = "DataGridViewTextBoxColumn1764"
        DataGridViewTextBoxColumn1764.Width = 50
        '
        'DataGridViewTextBoxColumn1765
        '
        DataGridViewTextBoxColumn1765.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1765.Name = "DataGridViewTextBoxColumn1765"
        DataGridViewTextBoxColumn1765.Width = 50
        '
        'DataGridViewTextBoxColumn1766
        '
        DataGridViewTextBoxColumn1766.HeaderText = "Removed"
        DataGridViewTextBoxColumn1766.Name = "DataGridViewTextBoxColumn1766"
        DataGridViewTextBoxColumn1766.Width = 50
        '
        'DataGridViewCheckBoxColumn372
        '
        DataGridViewCheckBoxColumn372.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn372.Name = "DataGridViewCheckBoxColumn372"
        DataGridViewCheckBoxColumn372.Width = 50
        '
        'DataGridViewTextBoxColumn1767
        '
        DataGridViewTextBoxColumn1767.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1767.Name = "DataGridViewTextBoxColumn1767"
        '
        'DataGridViewTextBoxColumn1768
        '
        DataGridViewTextBoxColumn1768.HeaderText = "Name"
        DataGridViewTextBoxColumn1768.Name = "DataGridViewTextBoxColumn1768"
        '
        'DataGridViewTextBoxColumn1769
        '
        DataGridViewTextBoxColumn1769.HeaderText = "Memory"
        DataGridViewTextBoxColumn1769.Name = "DataGridViewTextBoxColumn1769"
        '
        'DataGridViewTextBoxColumn1770
        '
        DataGridViewTextBoxColumn1770.HeaderText = "Date"
        DataGridViewTextBoxColumn1770.Name = "DataGridViewTextBoxColumn1770"
        '
        'DataGridViewCheckBoxColumn373
        '
        DataGridViewCheckBoxColumn373.HeaderText = "Approved"
        DataGridViewCheckBoxColumn373.Name = "DataGridViewCheckBoxColumn373"
        '
        'DataGridViewTextBoxColumn1771
        '
        DataGridViewTextBoxColumn1771.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1771.Name = "DataGridViewTextBoxColumn1771"
        DataGridViewTextBoxColumn1771.Width = 150
        '
        'DataGridViewTextBoxColumn1772
        '
        DataGridViewTextBoxColumn1772.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1772.Name = "DataGridViewTextBoxColumn1772"
        DataGridViewTextBoxColumn1772.Width = 150
        '
        'DataGridViewTextBoxColumn1773
        '
        DataGridViewTextBoxColumn1773.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1773.Name = "DataGridViewTextBoxColumn1773"
        DataGridViewTextBoxColumn1773.Width = 50
        '
        'DataGridViewTextBoxColumn1774
        '
        DataGridViewTextBoxColumn1774.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1774.Name = "DataGridViewTextBoxColumn1774"
        DataGridViewTextBoxColumn1774.Width = 50
        '
        'DataGridViewTextBoxColumn1775
        '
        DataGridViewTextBoxColumn1775.HeaderText = "Removed"
        DataGridViewTextBoxColumn1775.Name = "DataGridViewTextBoxColumn1775"
        DataGridViewTextBoxColumn1775.Width = 50
        '
        'DataGridViewCheckBoxColumn374
        '
        DataGridViewCheckBoxColumn374.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn374.Name = "DataGridViewCheckBoxColumn374"
        DataGridViewCheckBoxColumn374.Width = 50
        '
        'DataGridViewTextBoxColumn1776
        '
        DataGridViewTextBoxColumn1776.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1776.Name = "DataGridViewTextBoxColumn1776"
        '
        'DataGridViewTextBoxColumn1777
        '
        DataGridViewTextBoxColumn1777.HeaderText = "Name"
        DataGridViewTextBoxColumn1777.Name = "DataGridViewTextBoxColumn1777"
        '
        'DataGridViewTextBoxColumn1778
        '
        DataGridViewTextBoxColumn1778.HeaderText = "Memory"
        DataGridViewTextBoxColumn1778.Name = "DataGridViewTextBoxColumn1778"
        '
        'DataGridViewTextBoxColumn1779
        '
        DataGridViewTextBoxColumn1779.HeaderText = "Date"
        DataGridViewTextBoxColumn1779.Name = "DataGridViewTextBoxColumn1779"
        '
        'DataGridViewCheckBoxColumn375
        '
        DataGridViewCheckBoxColumn375.HeaderText = "Approved"
        DataGridViewCheckBoxColumn375.Name = "DataGridViewCheckBoxColumn375"
        '
        'DataGridViewTextBoxColumn1780
        '
        DataGridViewTextBoxColumn1780.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1780.Name = "DataGridViewTextBoxColumn1780"
        DataGridViewTextBoxColumn1780.Width = 150
        '
        'DataGridViewTextBoxColumn1781
        '
        DataGridViewTextBoxColumn1781.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1781.Name = "DataGridViewTextBoxColumn1781"
        DataGridViewTextBoxColumn1781.Width = 150
        '
        'DataGridViewTextBoxColumn1782
        '
        DataGridViewTextBoxColumn1782.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1782.Name = "DataGridViewTextBoxColumn1782"
        DataGridViewTextBoxColumn1782.Width = 50
        '
        'DataGridViewTextBoxColumn1783
        '
        DataGridViewTextBoxColumn1783.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1783.Name = "DataGridViewTextBoxColumn1783"
        DataGridViewTextBoxColumn1783.Width = 50
        '
        'DataGridViewTextBoxColumn1784
        '
        DataGridViewTextBoxColumn1784.HeaderText = "Removed"
        DataGridViewTextBoxColumn1784.Name = "DataGridViewTextBoxColumn1784"
        DataGridViewTextBoxColumn1784.Width = 50
        '
        'DataGridViewCheckBoxColumn376
        '
        DataGridViewCheckBoxColumn376.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn376.Name = "DataGridViewCheckBoxColumn376"
        DataGridViewCheckBoxColumn376.Width = 50
        '
        'DataGridViewTextBoxColumn1785
        '
        DataGridViewTextBoxColumn1785.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1785.Name = "DataGridViewTextBoxColumn1785"
        '
        'DataGridViewTextBoxColumn1786
        '
        DataGridViewTextBoxColumn1786.HeaderText = "Name"
        DataGridViewTextBoxColumn1786.Name = "DataGridViewTextBoxColumn1786"
        '
        'DataGridViewTextBoxColumn1787
        '
        DataGridViewTextBoxColumn1787.HeaderText = "Memory"
        DataGridViewTextBoxColumn1787.Name = "DataGridViewTextBoxColumn1787"
        '
        'DataGridViewTextBoxColumn1788
        '
        DataGridViewTextBoxColumn1788.HeaderText = "Date"
        DataGridViewTextBoxColumn1788.Name = "DataGridViewTextBoxColumn1788"
        '
        'DataGridViewCheckBoxColumn377
        '
        DataGridViewCheckBoxColumn377.HeaderText = "Approved"
        DataGridViewCheckBoxColumn377.Name = "DataGridViewCheckBoxColumn377"
        '
        'DataGridViewTextBoxColumn1789
        '
        DataGridViewTextBoxColumn1789.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1789.Name = "DataGridViewTextBoxColumn1789"
        DataGridViewTextBoxColumn1789.Width = 150
        '
        'DataGridViewTextBoxColumn1790
        '
        DataGridViewTextBoxColumn1790.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1790.Name = "DataGridViewTextBoxColumn1790"
        DataGridViewTextBoxColumn1790.Width = 150
        '
        'DataGridViewTextBoxColumn1791
        '
        DataGridViewTextBoxColumn1791.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1791.Name = "DataGridViewTextBoxColumn1791"
        DataGridViewTextBoxColumn1791.Width = 50
        '
        'DataGridViewTextBoxColumn1792
        '
        DataGridViewTextBoxColumn1792.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1792.Name = "DataGridViewTextBoxColumn1792"
        DataGridViewTextBoxColumn1792.Width = 50
        '
        'DataGridViewTextBoxColumn1793
        '
        DataGridViewTextBoxColumn1793.HeaderText = "Removed"
        DataGridViewTextBoxColumn1793.Name = "DataGridViewTextBoxColumn1793"
        DataGridViewTextBoxColumn1793.Width = 50
        '
        'DataGridViewCheckBoxColumn378
        '
        DataGridViewCheckBoxColumn378.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn378.Name = "DataGridViewCheckBoxColumn378"
        DataGridViewCheckBoxColumn378.Width = 50
        '
        'DataGridViewTextBoxColumn1794
        '
        DataGridViewTextBoxColumn1794.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1794.Name = "DataGridViewTextBoxColumn1794"
        '
        'DataGridViewTextBoxColumn1795
        '
        DataGridViewTextBoxColumn1795.HeaderText = "Name"
        DataGridViewTextBoxColumn1795.Name = "DataGridViewTextBoxColumn1795"
        '
        'DataGridViewTextBoxColumn1796
        '
        DataGridViewTextBoxColumn1796.HeaderText = "Memory"
        DataGridViewTextBoxColumn1796.Name = "DataGridViewTextBoxColumn1796"
        '
        'DataGridViewTextBoxColumn1797
        '
        DataGridViewTextBoxColumn1797.HeaderText = "Date"
        DataGridViewTextBoxColumn1797.Name = "DataGridViewTextBoxColumn1797"
        '
        'DataGridViewCheckBoxColumn379
        '
        DataGridViewCheckBoxColumn379.HeaderText = "Approved"
        DataGridViewCheckBoxColumn379.Name = "DataGridViewCheckBoxColumn379"
        '
        'DataGridViewTextBoxColumn1798
        '
        DataGridViewTextBoxColumn1798.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1798.Name = "DataGridViewTextBoxColumn1798"
        DataGridViewTextBoxColumn1798.Width = 150
        '
        'DataGridViewTextBoxColumn1799
        '
        DataGridViewTextBoxColumn1799.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1799.Name = "DataGridViewTextBoxColumn1799"
        DataGridViewTextBoxColumn1799.Width = 150
        '
        'DataGridViewTextBoxColumn1800
        '
        DataGridViewTextBoxColumn1800.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1800.Name = "DataGridViewTextBoxColumn1800"
        DataGridViewTextBoxColumn1800.Width = 50
        '
        'DataGridViewTextBoxColumn1801
        '
        DataGridViewTextBoxColumn1801.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1801.Name = "DataGridViewTextBoxColumn1801"
        DataGridViewTextBoxColumn1801.Width = 50
        '
        'DataGridViewTextBoxColumn1802
        '
        DataGridViewTextBoxColumn1802.HeaderText = "Removed"
        DataGridViewTextBoxColumn1802.Name = "DataGridViewTextBoxColumn1802"
        DataGridViewTextBoxColumn1802.Width = 50
        '
        'DataGridViewCheckBoxColumn380
        '
        DataGridViewCheckBoxColumn380.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn380.Name = "DataGridViewCheckBoxColumn380"
        DataGridViewCheckBoxColumn380.Width = 50
        '
        'DataGridViewTextBoxColumn1803
        '
        DataGridViewTextBoxColumn1803.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1803.Name = "DataGridViewTextBoxColumn1803"
        '
        'DataGridViewTextBoxColumn1804
        '
        DataGridViewTextBoxColumn1804.HeaderText = "Name"
        DataGridViewTextBoxColumn1804.Name = "DataGridViewTextBoxColumn1804"
        '
        'DataGridViewTextBoxColumn1805
        '
        DataGridViewTextBoxColumn1805.HeaderText = "Memory"
        DataGridViewTextBoxColumn1805.Name = "DataGridViewTextBoxColumn1805"
        '
        'DataGridViewTextBoxColumn1806
        '
        DataGridViewTextBoxColumn1806.HeaderText = "Date"
        DataGridViewTextBoxColumn1806.Name = "DataGridViewTextBoxColumn1806"
        '
        'DataGridViewCheckBoxColumn381
        '
        DataGridViewCheckBoxColumn381.HeaderText = "Approved"
        DataGridViewCheckBoxColumn381.Name = "DataGridViewCheckBoxColumn381"
        '
        'DataGridViewTextBoxColumn1807
        '
        DataGridViewTextBoxColumn1807.HeaderText = "Vendor"
        DataGridViewTextBoxColumn1807.Name = "DataGridViewTextBoxColumn1807"
        DataGridViewTextBoxColumn1807.Width = 150
        '
        'DataGridViewTextBoxColumn1808
        '
        DataGridViewTextBoxColumn1808.HeaderText = "VersionSoftware"
        DataGridViewTextBoxColumn1808.Name = "DataGridViewTextBoxColumn1808"
        DataGridViewTextBoxColumn1808.Width = 150
        '
        'DataGridViewTextBoxColumn1809
        '
        DataGridViewTextBoxColumn1809.HeaderText = "CurrentlyInstall"
        DataGridViewTextBoxColumn1809.Name = "DataGridViewTextBoxColumn1809"
        DataGridViewTextBoxColumn1809.Width = 50
        '
        'DataGridViewTextBoxColumn1810
        '
        DataGridViewTextBoxColumn1810.HeaderText = "NewInstall"
        DataGridViewTextBoxColumn1810.Name = "DataGridViewTextBoxColumn1810"
        DataGridViewTextBoxColumn1810.Width = 50
        '
        'DataGridViewTextBoxColumn1811
        '
        DataGridViewTextBoxColumn1811.HeaderText = "Removed"
        DataGridViewTextBoxColumn1811.Name = "DataGridViewTextBoxColumn1811"
        DataGridViewTextBoxColumn1811.Width = 50
        '
        'DataGridViewCheckBoxColumn382
        '
        DataGridViewCheckBoxColumn382.HeaderText = "Monitor"
        DataGridViewCheckBoxColumn382.Name = "DataGridViewCheckBoxColumn382"
        DataGridViewCheckBoxColumn382.Width = 50
        '
        'DataGridViewTextBoxColumn1812
        '
        DataGridViewTextBoxColumn1812.HeaderText = "ComputerName"
        DataGridViewTextBoxColumn1812.Name = "DataGridViewTextBoxColumn1812"
        '
    End Sub

End Class
