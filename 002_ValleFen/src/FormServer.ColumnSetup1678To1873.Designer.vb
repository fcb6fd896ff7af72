Partial Class FormServer
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        DataGridViewTextBoxColumn1678.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColPriorità
        DataGridViewTextBoxColumn1678.MinimumWidth = 8
        DataGridViewTextBoxColumn1678.Name = "ColPlt50PriorityCore12"
        DataGridViewTextBoxColumn1678.Width = 150
        '
        'DataGridViewTextBoxColumn1679
        '
        DataGridViewTextBoxColumn1679.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLTimeout
        DataGridViewTextBoxColumn1679.MinimumWidth = 8
        DataGridViewTextBoxColumn1679.Name = "ColPlt50TimeoutCore12"
        DataGridViewTextBoxColumn1679.Width = 150
        '
        'DataGridViewTextBoxColumn1680
        '
        DataGridViewTextBoxColumn1680.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLThresold
        DataGridViewTextBoxColumn1680.MinimumWidth = 8
        DataGridViewTextBoxColumn1680.Name = "ColPlt50ThresoldCore12"
        DataGridViewTextBoxColumn1680.Width = 150
        '
        'DataGridViewCheckBoxColumn353
        '
        DataGridViewCheckBoxColumn353.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColFrom
        DataGridViewCheckBoxColumn353.MinimumWidth = 8
        DataGridViewCheckBoxColumn353.Name = "ColPlt50FromCore12"
        DataGridViewCheckBoxColumn353.Width = 150
        '
        'DataGridViewTextBoxColumn1681
        '
        DataGridViewTextBoxColumn1681.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto
        DataGridViewTextBoxColumn1681.MinimumWidth = 8
        DataGridViewTextBoxColumn1681.Name = "ColPlt50ToCore12"
        DataGridViewTextBoxColumn1681.Width = 150
        '
        'DataGridViewTextBoxColumn1682
        '
        DataGridViewTextBoxColumn1682.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto1
        DataGridViewTextBoxColumn1682.MinimumWidth = 8
        DataGridViewTextBoxColumn1682.Name = "ColPlt50ToMaxCore12"
        DataGridViewTextBoxColumn1682.Width = 150
        '
        'DataGridViewTextBoxColumn1683
        '
        DataGridViewTextBoxColumn1683.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ActionOnCloud
        DataGridViewTextBoxColumn1683.MinimumWidth = 8
        DataGridViewTextBoxColumn1683.Name = "ColPlt50IncrementalCore12"
        DataGridViewTextBoxColumn1683.Width = 50
        '
        'DataGridViewTextBoxColumn1684
        '
        DataGridViewTextBoxColumn1684.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Send
        DataGridViewTextBoxColumn1684.MinimumWidth = 8
        DataGridViewTextBoxColumn1684.Name = "ColPlt50CloudCore12"
        DataGridViewTextBoxColumn1684.Width = 50
        '
        'DataGridViewTextBoxColumn1685
        '
        DataGridViewTextBoxColumn1685.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColNewVal
        DataGridViewTextBoxColumn1685.MinimumWidth = 8
        DataGridViewTextBoxColumn1685.Name = "ColPlt50NewValueCore12"
        DataGridViewTextBoxColumn1685.Width = 50
        '
        'DataGridViewCheckBoxColumn354
        '
        DataGridViewCheckBoxColumn354.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Color
        DataGridViewCheckBoxColumn354.MinimumWidth = 8
        DataGridViewCheckBoxColumn354.Name = "ColPlt50ForeColorCore12"
        DataGridViewCheckBoxColumn354.Width = 50
        '
        'DataGridViewTextBoxColumn1686
        '
        DataGridViewTextBoxColumn1686.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColName
        DataGridViewTextBoxColumn1686.MinimumWidth = 8
        DataGridViewTextBoxColumn1686.Name = "ColPlt50CandidatureV1Core13"
        DataGridViewTextBoxColumn1686.Width = 150
        '
        'DataGridViewTextBoxColumn1687
        '
        DataGridViewTextBoxColumn1687.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColPriorità
        DataGridViewTextBoxColumn1687.MinimumWidth = 8
        DataGridViewTextBoxColumn1687.Name = "ColPlt150PriorityCore13"
        DataGridViewTextBoxColumn1687.Width = 150
        '
        'DataGridViewTextBoxColumn1688
        '
        DataGridViewTextBoxColumn1688.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLTimeout
        DataGridViewTextBoxColumn1688.MinimumWidth = 8
        DataGridViewTextBoxColumn1688.Name = "ColPlt150TimeoutCore13"
        DataGridViewTextBoxColumn1688.Width = 150
        '
        'DataGridViewTextBoxColumn1689
        '
        DataGridViewTextBoxColumn1689.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLThresold
        DataGridViewTextBoxColumn1689.MinimumWidth = 8
        DataGridViewTextBoxColumn1689.Name = "ColPlt150ThresoldCore13"
        DataGridViewTextBoxColumn1689.Width = 150
        '
        'DataGridViewCheckBoxColumn355
        '
        DataGridViewCheckBoxColumn355.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColFrom
        DataGridViewCheckBoxColumn355.MinimumWidth = 8
        DataGridViewCheckBoxColumn355.Name = "ColPlt150FromCore13"
        DataGridViewCheckBoxColumn355.Width = 150
        '
        'DataGridViewTextBoxColumn1690
        '
        DataGridViewTextBoxColumn1690.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto
        DataGridViewTextBoxColumn1690.MinimumWidth = 8
        DataGridViewTextBoxColumn1690.Name = "ColPlt150ToCore13"
        DataGridViewTextBoxColumn1690.Width = 150
        '
        'DataGridViewTextBoxColumn1691
        '
        DataGridViewTextBoxColumn1691.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto1
        DataGridViewTextBoxColumn1691.MinimumWidth = 8
        DataGridViewTextBoxColumn1691.Name = "ColPlt150ToMaxCore13"
        DataGridViewTextBoxColumn1691.Width = 150
        '
        'DataGridViewTextBoxColumn1692
        '
        DataGridViewTextBoxColumn1692.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ActionOnCloud
        DataGridViewTextBoxColumn1692.MinimumWidth = 8
        DataGridViewTextBoxColumn1692.Name = "ColPlt150IncrementalCore13"
        DataGridViewTextBoxColumn1692.Width = 50
        '
        'DataGridViewTextBoxColumn1693
        '
        DataGridViewTextBoxColumn1693.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Send
        DataGridViewTextBoxColumn1693.MinimumWidth = 8
        DataGridViewTextBoxColumn1693.Name = "ColPlt150CloudCore13"
        DataGridViewTextBoxColumn1693.Width = 50
        '
        'DataGridViewTextBoxColumn1694
        '
        DataGridViewTextBoxColumn1694.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColNewVal
        DataGridViewTextBoxColumn1694.MinimumWidth = 8
        DataGridViewTextBoxColumn1694.Name = "ColPlt150NewValueCore13"
        DataGridViewTextBoxColumn1694.Width = 50
        '
        'DataGridViewCheckBoxColumn356
        '
        DataGridViewCheckBoxColumn356.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Color
        DataGridViewCheckBoxColumn356.MinimumWidth = 8
        DataGridViewCheckBoxColumn356.Name = "ColPlt150ForeColorCore13"
        DataGridViewCheckBoxColumn356.Width = 50
        '
        'DataGridViewTextBoxColumn1695
        '
        DataGridViewTextBoxColumn1695.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColName
        DataGridViewTextBoxColumn1695.MinimumWidth = 8
        DataGridViewTextBoxColumn1695.Name = "ColPlt150CandidatureV1Core14"
        DataGridViewTextBoxColumn1695.Width = 150
        '
        'DataGridViewTextBoxColumn1696
        '
        DataGridViewTextBoxColumn1696.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColPriorità
        DataGridViewTextBoxColumn1696.MinimumWidth = 8
        DataGridViewTextBoxColumn1696.Name = "ColPlt200PriorityCore14"
        DataGridViewTextBoxColumn1696.Width = 150
        '
        'DataGridViewTextBoxColumn1697
        '
        DataGridViewTextBoxColumn1697.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLTimeout
        DataGridViewTextBoxColumn1697.MinimumWidth = 8
        DataGridViewTextBoxColumn1697.Name = "ColPlt200TimeoutCore14"
        DataGridViewTextBoxColumn1697.Width = 150
        '
        'DataGridViewTextBoxColumn1698
        '
        DataGridViewTextBoxColumn1698.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLThresold
        DataGridViewTextBoxColumn1698.MinimumWidth = 8
        DataGridViewTextBoxColumn1698.Name = "ColPlt200ThresoldCore14"
        DataGridViewTextBoxColumn1698.Width = 150
        '
        'DataGridViewCheckBoxColumn357
        '
        DataGridViewCheckBoxColumn357.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColFrom
        DataGridViewCheckBoxColumn357.MinimumWidth = 8
        DataGridViewCheckBoxColumn357.Name = "ColPlt200FromCore14"
        DataGridViewCheckBoxColumn357.Width = 150
        '
        'DataGridViewTextBoxColumn1699
        '
        DataGridViewTextBoxColumn1699.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto
        DataGridViewTextBoxColumn1699.MinimumWidth = 8
        DataGridViewTextBoxColumn1699.Name = "ColPlt200ToCore14"
        DataGridViewTextBoxColumn1699.Width = 150
        '
        'DataGridViewTextBoxColumn1700
        '
        DataGridViewTextBoxColumn1700.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto1
        DataGridViewTextBoxColumn1700.MinimumWidth = 8
        DataGridViewTextBoxColumn1700.Name = "ColPlt200ToMaxCore14"
        DataGridViewTextBoxColumn1700.Width = 150
        '
        'DataGridViewTextBoxColumn1701
        '
        DataGridViewTextBoxColumn1701.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ActionOnCloud
        DataGridViewTextBoxColumn1701.MinimumWidth = 8
        DataGridViewTextBoxColumn1701.Name = "ColPlt200IncrementalCore14"
        DataGridViewTextBoxColumn1701.Width = 50
        '
        'DataGridViewTextBoxColumn1702
        '
        DataGridViewTextBoxColumn1702.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Send
        DataGridViewTextBoxColumn1702.MinimumWidth = 8
        DataGridViewTextBoxColumn1702.Name = "ColPlt200CloudCore14"
        DataGridViewTextBoxColumn1702.Width = 50
        '
        'DataGridViewTextBoxColumn1703
        '
        DataGridViewTextBoxColumn1703.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColNewVal
        DataGridViewTextBoxColumn1703.MinimumWidth = 8
        DataGridViewTextBoxColumn1703.Name = "ColPlt200NewValueCore14"
        DataGridViewTextBoxColumn1703.Width = 50
        '
        'DataGridViewCheckBoxColumn358
        '
        DataGridViewCheckBoxColumn358.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Color
        DataGridViewCheckBoxColumn358.MinimumWidth = 8
        DataGridViewCheckBoxColumn358.Name = "ColPlt200ForeColorCore14"
        DataGridViewCheckBoxColumn358.Width = 50
        '
        'DataGridViewTextBoxColumn1704
        '
        DataGridViewTextBoxColumn1704.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColName
        DataGridViewTextBoxColumn1704.MinimumWidth = 8
        DataGridViewTextBoxColumn1704.Name = "ColPlt200CandidatureV1Core15"
        DataGridViewTextBoxColumn1704.Width = 150
        '
        'DataGridViewTextBoxColumn1705
        '
        DataGridViewTextBoxColumn1705.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColPriorità
        DataGridViewTextBoxColumn1705.MinimumWidth = 8
        DataGridViewTextBoxColumn1705.Name = "ColPlt250PriorityCore15"
        DataGridViewTextBoxColumn1705.Width = 150
        '
        'DataGridViewTextBoxColumn1706
        '
        DataGridViewTextBoxColumn1706.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLTimeout
        DataGridViewTextBoxColumn1706.MinimumWidth = 8
        DataGridViewTextBoxColumn1706.Name = "ColPlt250TimeoutCore15"
        DataGridViewTextBoxColumn1706.Width = 150
        '
        'DataGridViewTextBoxColumn1707
        '
        DataGridViewTextBoxColumn1707.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLThresold
        DataGridViewTextBoxColumn1707.MinimumWidth = 8
        DataGridViewTextBoxColumn1707.Name = "ColPlt250ThresoldCore15"
        DataGridViewTextBoxColumn1707.Width = 150
        '
        'DataGridViewCheckBoxColumn359
        '
        DataGridViewCheckBoxColumn359.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColFrom
        DataGridViewCheckBoxColumn359.MinimumWidth = 8
        DataGridViewCheckBoxColumn359.Name = "ColPlt250FromCore15"
        DataGridViewCheckBoxColumn359.Width = 150
        '
        'DataGridViewTextBoxColumn1708
        '
        DataGridViewTextBoxColumn1708.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto
        DataGridViewTextBoxColumn1708.MinimumWidth = 8
        DataGridViewTextBoxColumn1708.Name = "ColPlt250ToCore15"
        DataGridViewTextBoxColumn1708.Width = 150
        '
        'DataGridViewTextBoxColumn1709
        '
        DataGridViewTextBoxColumn1709.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto1
        DataGridViewTextBoxColumn1709.MinimumWidth = 8
        DataGridViewTextBoxColumn1709.Name = "ColPlt250ToMaxCore15"
        DataGridViewTextBoxColumn1709.Width = 150
        '
        'DataGridViewTextBoxColumn1710
        '
        DataGridViewTextBoxColumn1710.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ActionOnCloud
        DataGridViewTextBoxColumn1710.MinimumWidth = 8
        DataGridViewTextBoxColumn1710.Name = "ColPlt250IncrementalCore15"
        DataGridViewTextBoxColumn1710.Width = 50
        '
        'DataGridViewTextBoxColumn1711
        '
        DataGridViewTextBoxColumn1711.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Send
        DataGridViewTextBoxColumn1711.MinimumWidth = 8
        DataGridViewTextBoxColumn1711.Name = "ColPlt250CloudCore15"
        DataGridViewTextBoxColumn1711.Width = 50
        '
        'DataGridViewTextBoxColumn1712
        '
        DataGridViewTextBoxColumn1712.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColNewVal
        DataGridViewTextBoxColumn1712.MinimumWidth = 8
        DataGridViewTextBoxColumn1712.Name = "ColPlt250NewValueCore15"
        DataGridViewTextBoxColumn1712.Width = 50
        '
        'DataGridViewCheckBoxColumn360
        '
        DataGridViewCheckBoxColumn360.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Color
        DataGridViewCheckBoxColumn360.MinimumWidth = 8
        DataGridViewCheckBoxColumn360.Name = "ColPlt250ForeColorCore15"
        DataGridViewCheckBoxColumn360.Width = 50
        '
        'DataGridViewTextBoxColumn1713
        '
        DataGridViewTextBoxColumn1713.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColName
        DataGridViewTextBoxColumn1713.MinimumWidth = 8
        DataGridViewTextBoxColumn1713.Name = "ColPlt250CandidatureV1Core16"
        DataGridViewTextBoxColumn1713.Width = 150
        '
        'DataGridViewTextBoxColumn1714
        '
        DataGridViewTextBoxColumn1714.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColPriorità
        DataGridViewTextBoxColumn1714.MinimumWidth = 8
        DataGridViewTextBoxColumn1714.Name = "ColPlt300PriorityCore16"
        DataGridViewTextBoxColumn1714.Width = 150
        '
        'DataGridViewTextBoxColumn1715
        '
        DataGridViewTextBoxColumn1715.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLTimeout
        DataGridViewTextBoxColumn1715.MinimumWidth = 8
        DataGridViewTextBoxColumn1715.Name = "ColPlt300TimeoutCore16"
        DataGridViewTextBoxColumn1715.Width = 150
        '
        'DataGridViewTextBoxColumn1716
        '
        DataGridViewTextBoxColumn1716.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLThresold
        DataGridViewTextBoxColumn1716.MinimumWidth = 8
        DataGridViewTextBoxColumn1716.Name = "ColPlt300ThresoldCore16"
        DataGridViewTextBoxColumn1716.Width = 150
        '
        'DataGridViewCheckBoxColumn361
        '
        DataGridViewCheckBoxColumn361.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColFrom
        DataGridViewCheckBoxColumn361.MinimumWidth = 8
        DataGridViewCheckBoxColumn361.Name = "ColPlt300FromCore16"
        DataGridViewCheckBoxColumn361.Width = 150
        '
        'DataGridViewTextBoxColumn1717
        '
        DataGridViewTextBoxColumn1717.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto
        DataGridViewTextBoxColumn1717.MinimumWidth = 8
        DataGridViewTextBoxColumn1717.Name = "ColPlt300ToCore16"
        DataGridViewTextBoxColumn1717.Width = 150
        '
        'DataGridViewTextBoxColumn1718
        '
        DataGridViewTextBoxColumn1718.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto1
        DataGridViewTextBoxColumn1718.MinimumWidth = 8
        DataGridViewTextBoxColumn1718.Name = "ColPlt300ToMaxCore16"
        DataGridViewTextBoxColumn1718.Width = 150
        '
        'DataGridViewTextBoxColumn1719
        '
        DataGridViewTextBoxColumn1719.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ActionOnCloud
        DataGridViewTextBoxColumn1719.MinimumWidth = 8
        DataGridViewTextBoxColumn1719.Name = "ColPlt300IncrementalCore16"
        DataGridViewTextBoxColumn1719.Width = 50
        '
        'DataGridViewTextBoxColumn1720
        '
        DataGridViewTextBoxColumn1720.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Send
        DataGridViewTextBoxColumn1720.MinimumWidth = 8
        DataGridViewTextBoxColumn1720.Name = "ColPlt300CloudCore16"
        DataGridViewTextBoxColumn1720.Width = 50
        '
        'DataGridViewTextBoxColumn1721
        '
        DataGridViewTextBoxColumn1721.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColNewVal
        DataGridViewTextBoxColumn1721.MinimumWidth = 8
        DataGridViewTextBoxColumn1721.Name = "ColPlt300NewValueCore16"
        DataGridViewTextBoxColumn1721.Width = 50
        '
        'DataGridViewCheckBoxColumn362
        '
        DataGridViewCheckBoxColumn362.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Color
        DataGridViewCheckBoxColumn362.MinimumWidth = 8
        DataGridViewCheckBoxColumn362.Name = "ColPlt300ForeColorCore16"
        DataGridViewCheckBoxColumn362.Width = 50
        '
        'DataGridViewTextBoxColumn1722
        '
        DataGridViewTextBoxColumn1722.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColName
        DataGridViewTextBoxColumn1722.MinimumWidth = 8
        DataGridViewTextBoxColumn1722.Name = "ColPlt300CandidatureV1Core17"
        DataGridViewTextBoxColumn1722.Width = 150
        '
        'DataGridViewTextBoxColumn1723
        '
        DataGridViewTextBoxColumn1723.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColPriorità
        DataGridViewTextBoxColumn1723.MinimumWidth = 8
        DataGridViewTextBoxColumn1723.Name = "ColPlt350PriorityCore17"
        DataGridViewTextBoxColumn1723.Width = 150
        '
        'DataGridViewTextBoxColumn1724
        '
        DataGridViewTextBoxColumn1724.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLTimeout
        DataGridViewTextBoxColumn1724.MinimumWidth = 8
        DataGridViewTextBoxColumn1724.Name = "ColPlt350TimeoutCore17"
        DataGridViewTextBoxColumn1724.Width = 150
        '
        'DataGridViewTextBoxColumn1725
        '
        DataGridViewTextBoxColumn1725.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLThresold
        DataGridViewTextBoxColumn1725.MinimumWidth = 8
        DataGridViewTextBoxColumn1725.Name = "ColPlt350ThresoldCore17"
        DataGridViewTextBoxColumn1725.Width = 150
        '
        'DataGridViewCheckBoxColumn363
        '
        DataGridViewCheckBoxColumn363.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColFrom
        DataGridViewCheckBoxColumn363.MinimumWidth = 8
        DataGridViewCheckBoxColumn363.Name = "ColPlt350FromCore17"
        DataGridViewCheckBoxColumn363.Width = 150
        '
        'DataGridViewTextBoxColumn1726
        '
        DataGridViewTextBoxColumn1726.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto
        DataGridViewTextBoxColumn1726.MinimumWidth = 8
        DataGridViewTextBoxColumn1726.Name = "ColPlt350ToCore17"
        DataGridViewTextBoxColumn1726.Width = 150
        '
        'DataGridViewTextBoxColumn1727
        '
        DataGridViewTextBoxColumn1727.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto1
        DataGridViewTextBoxColumn1727.MinimumWidth = 8
        DataGridViewTextBoxColumn1727.Name = "ColPlt350ToMaxCore17"
        DataGridViewTextBoxColumn1727.Width = 150
        '
        'DataGridViewTextBoxColumn1728
        '
        DataGridViewTextBoxColumn1728.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ActionOnCloud
        DataGridViewTextBoxColumn1728.MinimumWidth = 8
        DataGridViewTextBoxColumn1728.Name = "ColPlt350IncrementalCore17"
        DataGridViewTextBoxColumn1728.Width = 50
        '
        'DataGridViewTextBoxColumn1729
        '
        DataGridViewTextBoxColumn1729.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Send
        DataGridViewTextBoxColumn1729.MinimumWidth = 8
        DataGridViewTextBoxColumn1729.Name = "ColPlt350CloudCore17"
        DataGridViewTextBoxColumn1729.Width = 50
        '
        'DataGridViewTextBoxColumn1730
        '
        DataGridViewTextBoxColumn1730.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColNewVal
        DataGridViewTextBoxColumn1730.MinimumWidth = 8
        DataGridViewTextBoxColumn1730.Name = "ColPlt350NewValueCore17"
        DataGridViewTextBoxColumn1730.Width = 50
        '
        'DataGridViewCheckBoxColumn364
        '
        DataGridViewCheckBoxColumn364.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Color
        DataGridViewCheckBoxColumn364.MinimumWidth = 8
        DataGridViewCheckBoxColumn364.Name = "ColPlt350ForeColorCore17"
        DataGridViewCheckBoxColumn364.Width = 50
        '
        'DataGridViewTextBoxColumn1731
        '
        DataGridViewTextBoxColumn1731.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColName
        DataGridViewTextBoxColumn1731.MinimumWidth = 8
        DataGridViewTextBoxColumn1731.Name = "ColPlt350CandidatureV1Core18"
        DataGridViewTextBoxColumn1731.Width = 150
        '
        'DataGridViewTextBoxColumn1732
        '
        DataGridViewTextBoxColumn1732.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColPriorità
        DataGridViewTextBoxColumn1732.MinimumWidth = 8
        DataGridViewTextBoxColumn1732.Name = "ColPlt400PriorityCore18"
        DataGridViewTextBoxColumn1732.Width = 150
        '
        'DataGridViewTextBoxColumn1733
        '
        DataGridViewTextBoxColumn1733.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLTimeout
        DataGridViewTextBoxColumn1733.MinimumWidth = 8
        DataGridViewTextBoxColumn1733.Name = "ColPlt400TimeoutCore18"
        DataGridViewTextBoxColumn1733.Width = 150
        '
        'DataGridViewTextBoxColumn1734
        '
        DataGridViewTextBoxColumn1734.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLThresold
        DataGridViewTextBoxColumn1734.MinimumWidth = 8
        DataGridViewTextBoxColumn1734.Name = "ColPlt400ThresoldCore18"
        DataGridViewTextBoxColumn1734.Width = 150
        '
        'DataGridViewCheckBoxColumn365
        '
        DataGridViewCheckBoxColumn365.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColFrom
        DataGridViewCheckBoxColumn365.MinimumWidth = 8
        DataGridViewCheckBoxColumn365.Name = "ColPlt400FromCore18"
        DataGridViewCheckBoxColumn365.Width = 150
        '
        'DataGridViewTextBoxColumn1735
        '
        DataGridViewTextBoxColumn1735.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto
        DataGridViewTextBoxColumn1735.MinimumWidth = 8
        DataGridViewTextBoxColumn1735.Name = "ColPlt400ToCore18"
        DataGridViewTextBoxColumn1735.Width = 150
        '
        'DataGridViewTextBoxColumn1736
        '
        DataGridViewTextBoxColumn1736.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto1
        DataGridViewTextBoxColumn1736.MinimumWidth = 8
        DataGridViewTextBoxColumn1736.Name = "ColPlt400ToMaxCore18"
        DataGridViewTextBoxColumn1736.Width = 150
        '
        'DataGridViewTextBoxColumn1737
        '
        DataGridViewTextBoxColumn1737.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ActionOnCloud
        DataGridViewTextBoxColumn1737.MinimumWidth = 8
        DataGridViewTextBoxColumn1737.Name = "ColPlt400IncrementalCore18"
        DataGridViewTextBoxColumn1737.Width = 50
        '
        'DataGridViewTextBoxColumn1738
        '
        DataGridViewTextBoxColumn1738.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Send
        DataGridViewTextBoxColumn1738.MinimumWidth = 8
        DataGridViewTextBoxColumn1738.Name = "ColPlt400CloudCore18"
        DataGridViewTextBoxColumn1738.Width = 50
        '
        'DataGridViewTextBoxColumn1739
        '
        DataGridViewTextBoxColumn1739.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColNewVal
        DataGridViewTextBoxColumn1739.MinimumWidth = 8
        DataGridViewTextBoxColumn1739.Name = "ColPlt400NewValueCore18"
        DataGridViewTextBoxColumn1739.Width = 50
        '
        'DataGridViewCheckBoxColumn366
        '
        DataGridViewCheckBoxColumn366.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Color
        DataGridViewCheckBoxColumn366.MinimumWidth = 8
        DataGridViewCheckBoxColumn366.Name = "ColPlt400ForeColorCore18"
        DataGridViewCheckBoxColumn366.Width = 50
        '
        'DataGridViewTextBoxColumn1740
        '
        DataGridViewTextBoxColumn1740.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColName
        DataGridViewTextBoxColumn1740.MinimumWidth = 8
        DataGridViewTextBoxColumn1740.Name = "ColPlt400CandidatureV1Core19"
        DataGridViewTextBoxColumn1740.Width = 150
        '
        'DataGridViewTextBoxColumn1741
        '
        DataGridViewTextBoxColumn1741.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColPriorità
        DataGridViewTextBoxColumn1741.MinimumWidth = 8
        DataGridViewTextBoxColumn1741.Name = "ColPlt450PriorityCore19"
        DataGridViewTextBoxColumn1741.Width = 150
        '
        'DataGridViewTextBoxColumn1742
        '
        DataGridViewTextBoxColumn1742.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLTimeout
        DataGridViewTextBoxColumn1742.MinimumWidth = 8
        DataGridViewTextBoxColumn1742.Name = "ColPlt450TimeoutCore19"
        DataGridViewTextBoxColumn1742.Width = 150
        '
        'DataGridViewTextBoxColumn1743
        '
        DataGridViewTextBoxColumn1743.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLThresold
        DataGridViewTextBoxColumn1743.MinimumWidth = 8
        DataGridViewTextBoxColumn1743.Name = "ColPlt450ThresoldCore19"
        DataGridViewTextBoxColumn1743.Width = 150
        '
        'DataGridViewCheckBoxColumn367
        '
        DataGridViewCheckBoxColumn367.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColFrom
        DataGridViewCheckBoxColumn367.MinimumWidth = 8
        DataGridViewCheckBoxColumn367.Name = "ColPlt450FromCore19"
        DataGridViewCheckBoxColumn367.Width = 150
        '
        'DataGridViewTextBoxColumn1744
        '
        DataGridViewTextBoxColumn1744.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto
        DataGridViewTextBoxColumn1744.MinimumWidth = 8
        DataGridViewTextBoxColumn1744.Name = "ColPlt450ToCore19"
        DataGridViewTextBoxColumn1744.Width = 150
        '
        'DataGridViewTextBoxColumn1745
        '
        DataGridViewTextBoxColumn1745.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto1
        DataGridViewTextBoxColumn1745.MinimumWidth = 8
        DataGridViewTextBoxColumn1745.Name = "ColPlt450ToMaxCore19"
        DataGridViewTextBoxColumn1745.Width = 150
        '
        'DataGridViewTextBoxColumn1746
        '
        DataGridViewTextBoxColumn1746.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ActionOnCloud
        DataGridViewTextBoxColumn1746.MinimumWidth = 8
        DataGridViewTextBoxColumn1746.Name = "ColPlt450IncrementalCore19"
        DataGridViewTextBoxColumn1746.Width = 50
        '
        'DataGridViewTextBoxColumn1747
        '
        DataGridViewTextBoxColumn1747.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Send
        DataGridViewTextBoxColumn1747.MinimumWidth = 8
        DataGridViewTextBoxColumn1747.Name = "ColPlt450CloudCore19"
        DataGridViewTextBoxColumn1747.Width = 50
        '
        'DataGridViewTextBoxColumn1748
        '
        DataGridViewTextBoxColumn1748.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColNewVal
        DataGridViewTextBoxColumn1748.MinimumWidth = 8
        DataGridViewTextBoxColumn1748.Name = "ColPlt450NewValueCore19"
        DataGridViewTextBoxColumn1748.Width = 50
        '
        'DataGridViewCheckBoxColumn368
        '
        DataGridViewCheckBoxColumn368.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Color
        DataGridViewCheckBoxColumn368.MinimumWidth = 8
        DataGridViewCheckBoxColumn368.Name = "ColPlt450ForeColorCore19"
        DataGridViewCheckBoxColumn368.Width = 50
        '
        'DataGridViewTextBoxColumn1749
        '
        DataGridViewTextBoxColumn1749.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColName
        DataGridViewTextBoxColumn1749.MinimumWidth = 8
        DataGridViewTextBoxColumn1749.Name = "ColPlt450CandidatureV1Core20"
        DataGridViewTextBoxColumn1749.Width = 150
        '
        'DataGridViewTextBoxColumn1750
        '
        DataGridViewTextBoxColumn1750.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColPriorità
        DataGridViewTextBoxColumn1750.MinimumWidth = 8
        DataGridViewTextBoxColumn1750.Name = "ColPlt500PriorityCore20"
        DataGridViewTextBoxColumn1750.Width = 150
        '
        'DataGridViewTextBoxColumn1751
        '
        DataGridViewTextBoxColumn1751.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLTimeout
        DataGridViewTextBoxColumn1751.MinimumWidth = 8
        DataGridViewTextBoxColumn1751.Name = "ColPlt500TimeoutCore20"
        DataGridViewTextBoxColumn1751.Width = 150
        '
        'DataGridViewTextBoxColumn1752
        '
        DataGridViewTextBoxColumn1752.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLThresold
        DataGridViewTextBoxColumn1752.MinimumWidth = 8
        DataGridViewTextBoxColumn1752.Name = "ColPlt500ThresoldCore20"
        DataGridViewTextBoxColumn1752.Width = 150
        '
        'DataGridViewCheckBoxColumn369
        '
        DataGridViewCheckBoxColumn369.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColFrom
        DataGridViewCheckBoxColumn369.MinimumWidth = 8
        DataGridViewCheckBoxColumn369.Name = "ColPlt500FromCore20"
        DataGridViewCheckBoxColumn369.Width = 150
        '
        'DataGridViewTextBoxColumn1753
        '
        DataGridViewTextBoxColumn1753.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto
        DataGridViewTextBoxColumn1753.MinimumWidth = 8
        DataGridViewTextBoxColumn1753.Name = "ColPlt500ToCore20"
        DataGridViewTextBoxColumn1753.Width = 150
        '
        'DataGridViewTextBoxColumn1754
        '
        DataGridViewTextBoxColumn1754.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto1
        DataGridViewTextBoxColumn1754.MinimumWidth = 8
        DataGridViewTextBoxColumn1754.Name = "ColPlt500ToMaxCore20"
        DataGridViewTextBoxColumn1754.Width = 150
        '
        'DataGridViewTextBoxColumn1755
        '
        DataGridViewTextBoxColumn1755.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ActionOnCloud
        DataGridViewTextBoxColumn1755.MinimumWidth = 8
        DataGridViewTextBoxColumn1755.Name = "ColPlt500IncrementalCore20"
        DataGridViewTextBoxColumn1755.Width = 50
        '
        'DataGridViewTextBoxColumn1756
        '
        DataGridViewTextBoxColumn1756.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Send
        DataGridViewTextBoxColumn1756.MinimumWidth = 8
        DataGridViewTextBoxColumn1756.Name = "ColPlt500CloudCore20"
        DataGridViewTextBoxColumn1756.Width = 50
        '
        'DataGridViewTextBoxColumn1757
        '
        DataGridViewTextBoxColumn1757.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColNewVal
        DataGridViewTextBoxColumn1757.MinimumWidth = 8
        DataGridViewTextBoxColumn1757.Name = "ColPlt500NewValueCore20"
        DataGridViewTextBoxColumn1757.Width = 50
        '
        'DataGridViewCheckBoxColumn370
        '
        DataGridViewCheckBoxColumn370.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Color
        DataGridViewCheckBoxColumn370.MinimumWidth = 8
        DataGridViewCheckBoxColumn370.Name = "ColPlt500ForeColorCore20"
        DataGridViewCheckBoxColumn370.Width = 50
        '
        'DataGridViewTextBoxColumn1758
        '
        DataGridViewTextBoxColumn1758.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColName
        DataGridViewTextBoxColumn1758.MinimumWidth = 8
        DataGridViewTextBoxColumn1758.Name = "ColPlt500CandidatureV1Core21"
        DataGridViewTextBoxColumn1758.Width = 150
        '
        'DataGridViewTextBoxColumn1759
        '
        DataGridViewTextBoxColumn1759.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColPriorità
        DataGridViewTextBoxColumn1759.MinimumWidth = 8
        DataGridViewTextBoxColumn1759.Name = "ColPlt550PriorityCore21"
        DataGridViewTextBoxColumn1759.Width = 150
        '
        'DataGridViewTextBoxColumn1760
        '
        DataGridViewTextBoxColumn1760.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLTimeout
        DataGridViewTextBoxColumn1760.MinimumWidth = 8
        DataGridViewTextBoxColumn1760.Name = "ColPlt550TimeoutCore21"
        DataGridViewTextBoxColumn1760.Width = 150
        '
        'DataGridViewTextBoxColumn1761
        '
        DataGridViewTextBoxColumn1761.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLThresold
        DataGridViewTextBoxColumn1761.MinimumWidth = 8
        DataGridViewTextBoxColumn1761.Name = "ColPlt550ThresoldCore21"
        DataGridViewTextBoxColumn1761.Width = 150
        '
        'DataGridViewCheckBoxColumn371
        '
        DataGridViewCheckBoxColumn371.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColFrom
        DataGridViewCheckBoxColumn371.MinimumWidth = 8
        DataGridViewCheckBoxColumn371.Name = "ColPlt550FromCore21"
        DataGridViewCheckBoxColumn371.Width = 150
        '
        'DataGridViewTextBoxColumn1762
        '
        DataGridViewTextBoxColumn1762.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto
        DataGridViewTextBoxColumn1762.MinimumWidth = 8
        DataGridViewTextBoxColumn1762.Name = "ColPlt550ToCore21"
        DataGridViewTextBoxColumn1762.Width = 150
        '
        'DataGridViewTextBoxColumn1763
        '
        DataGridViewTextBoxColumn1763.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto1
        DataGridViewTextBoxColumn1763.MinimumWidth = 8
        DataGridViewTextBoxColumn1763.Name = "ColPlt550ToMaxCore21"
        DataGridViewTextBoxColumn1763.Width = 150
        '
        'DataGridViewTextBoxColumn1764
        '
        DataGridViewTextBoxColumn1764.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ActionOnCloud
        DataGridViewTextBoxColumn1764.MinimumWidth = 8
        DataGridViewTextBoxColumn1764.Name = "ColPlt550IncrementalCore21"
        DataGridViewTextBoxColumn1764.Width = 50
        '
        'DataGridViewTextBoxColumn1765
        '
        DataGridViewTextBoxColumn1765.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Send
        DataGridViewTextBoxColumn1765.MinimumWidth = 8
        DataGridViewTextBoxColumn1765.Name = "ColPlt550CloudCore21"
        DataGridViewTextBoxColumn1765.Width = 50
        '
        'DataGridViewTextBoxColumn1766
        '
        DataGridViewTextBoxColumn1766.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColNewVal
        DataGridViewTextBoxColumn1766.MinimumWidth = 8
        DataGridViewTextBoxColumn1766.Name = "ColPlt550NewValueCore21"
        DataGridViewTextBoxColumn1766.Width = 50
        '
        'DataGridViewCheckBoxColumn372
        '
        DataGridViewCheckBoxColumn372.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Color
        DataGridViewCheckBoxColumn372.MinimumWidth = 8
        DataGridViewCheckBoxColumn372.Name = "ColPlt550ForeColorCore21"
        DataGridViewCheckBoxColumn372.Width = 50
        '
        'DataGridViewTextBoxColumn1767
        '
        DataGridViewTextBoxColumn1767.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColName
        DataGridViewTextBoxColumn1767.MinimumWidth = 8
        DataGridViewTextBoxColumn1767.Name = "ColPlt550CandidatureV1Core22"
        DataGridViewTextBoxColumn1767.Width = 150
        '
        'DataGridViewTextBoxColumn1768
        '
        DataGridViewTextBoxColumn1768.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColPriorità
        DataGridViewTextBoxColumn1768.MinimumWidth = 8
        DataGridViewTextBoxColumn1768.Name = "ColPlt600PriorityCore22"
        DataGridViewTextBoxColumn1768.Width = 150
        '
        'DataGridViewTextBoxColumn1769
        '
        DataGridViewTextBoxColumn1769.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLTimeout
        DataGridViewTextBoxColumn1769.MinimumWidth = 8
        DataGridViewTextBoxColumn1769.Name = "ColPlt600TimeoutCore22"
        DataGridViewTextBoxColumn1769.Width = 150
        '
        'DataGridViewTextBoxColumn1770
        '
        DataGridViewTextBoxColumn1770.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLThresold
        DataGridViewTextBoxColumn1770.MinimumWidth = 8
        DataGridViewTextBoxColumn1770.Name = "ColPlt600ThresoldCore22"
        DataGridViewTextBoxColumn1770.Width = 150
        '
        'DataGridViewCheckBoxColumn373
        '
        DataGridViewCheckBoxColumn373.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColFrom
        DataGridViewCheckBoxColumn373.MinimumWidth = 8
        DataGridViewCheckBoxColumn373.Name = "ColPlt600FromCore22"
        DataGridViewCheckBoxColumn373.Width = 150
        '
        'DataGridViewTextBoxColumn1771
        '
        DataGridViewTextBoxColumn1771.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto
        DataGridViewTextBoxColumn1771.MinimumWidth = 8
        DataGridViewTextBoxColumn1771.Name = "ColPlt600ToCore22"
        DataGridViewTextBoxColumn1771.Width = 150
        '
        'DataGridViewTextBoxColumn1772
        '
        DataGridViewTextBoxColumn1772.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto1
        DataGridViewTextBoxColumn1772.MinimumWidth = 8
        DataGridViewTextBoxColumn1772.Name = "ColPlt600ToMaxCore22"
        DataGridViewTextBoxColumn1772.Width = 150
        '
        'DataGridViewTextBoxColumn1773
        '
        DataGridViewTextBoxColumn1773.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ActionOnCloud
        DataGridViewTextBoxColumn1773.MinimumWidth = 8
        DataGridViewTextBoxColumn1773.Name = "ColPlt600IncrementalCore22"
        DataGridViewTextBoxColumn1773.Width = 50
        '
        'DataGridViewTextBoxColumn1774
        '
        DataGridViewTextBoxColumn1774.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Send
        DataGridViewTextBoxColumn1774.MinimumWidth = 8
        DataGridViewTextBoxColumn1774.Name = "ColPlt600CloudCore22"
        DataGridViewTextBoxColumn1774.Width = 50
        '
        'DataGridViewTextBoxColumn1775
        '
        DataGridViewTextBoxColumn1775.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColNewVal
        DataGridViewTextBoxColumn1775.MinimumWidth = 8
        DataGridViewTextBoxColumn1775.Name = "ColPlt600NewValueCore22"
        DataGridViewTextBoxColumn1775.Width = 50
        '
        'DataGridViewCheckBoxColumn374
        '
        DataGridViewCheckBoxColumn374.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Color
        DataGridViewCheckBoxColumn374.MinimumWidth = 8
        DataGridViewCheckBoxColumn374.Name = "ColPlt600ForeColorCore22"
        DataGridViewCheckBoxColumn374.Width = 50
        '
        'DataGridViewTextBoxColumn1776
        '
        DataGridViewTextBoxColumn1776.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColName
        DataGridViewTextBoxColumn1776.MinimumWidth = 8
        DataGridViewTextBoxColumn1776.Name = "ColPlt600CandidatureV1Core23"
        DataGridViewTextBoxColumn1776.Width = 150
        '
        'DataGridViewTextBoxColumn1777
        '
        DataGridViewTextBoxColumn1777.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColPriorità
        DataGridViewTextBoxColumn1777.MinimumWidth = 8
        DataGridViewTextBoxColumn1777.Name = "ColPlt700PriorityCore23"
        DataGridViewTextBoxColumn1777.Width = 150
        '
        'DataGridViewTextBoxColumn1778
        '
        DataGridViewTextBoxColumn1778.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLTimeout
        DataGridViewTextBoxColumn1778.MinimumWidth = 8
        DataGridViewTextBoxColumn1778.Name = "ColPlt700TimeoutCore23"
        DataGridViewTextBoxColumn1778.Width = 150
        '
        'DataGridViewTextBoxColumn1779
        '
        DataGridViewTextBoxColumn1779.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLThresold
        DataGridViewTextBoxColumn1779.MinimumWidth = 8
        DataGridViewTextBoxColumn1779.Name = "ColPlt700ThresoldCore23"
        DataGridViewTextBoxColumn1779.Width = 150
        '
        'DataGridViewCheckBoxColumn375
        '
        DataGridViewCheckBoxColumn375.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColFrom
        DataGridViewCheckBoxColumn375.MinimumWidth = 8
        DataGridViewCheckBoxColumn375.Name = "ColPlt700FromCore23"
        DataGridViewCheckBoxColumn375.Width = 150
        '
        'DataGridViewTextBoxColumn1780
        '
        DataGridViewTextBoxColumn1780.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto
        DataGridViewTextBoxColumn1780.MinimumWidth = 8
        DataGridViewTextBoxColumn1780.Name = "ColPlt700ToCore23"
        DataGridViewTextBoxColumn1780.Width = 150
        '
        'DataGridViewTextBoxColumn1781
        '
        DataGridViewTextBoxColumn1781.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto1
        DataGridViewTextBoxColumn1781.MinimumWidth = 8
        DataGridViewTextBoxColumn1781.Name = "ColPlt700ToMaxCore23"
        DataGridViewTextBoxColumn1781.Width = 150
        '
        'DataGridViewTextBoxColumn1782
        '
        DataGridViewTextBoxColumn1782.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ActionOnCloud
        DataGridViewTextBoxColumn1782.MinimumWidth = 8
        DataGridViewTextBoxColumn1782.Name = "ColPlt700IncrementalCore23"
        DataGridViewTextBoxColumn1782.Width = 50
        '
        'DataGridViewTextBoxColumn1783
        '
        DataGridViewTextBoxColumn1783.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Send
        DataGridViewTextBoxColumn1783.MinimumWidth = 8
        DataGridViewTextBoxColumn1783.Name = "ColPlt700CloudCore23"
        DataGridViewTextBoxColumn1783.Width = 50
        '
        'DataGridViewTextBoxColumn1784
        '
        DataGridViewTextBoxColumn1784.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColNewVal
        DataGridViewTextBoxColumn1784.MinimumWidth = 8
        DataGridViewTextBoxColumn1784.Name = "ColPlt700NewValueCore23"
        DataGridViewTextBoxColumn1784.Width = 50
        '
        'DataGridViewCheckBoxColumn376
        '
        DataGridViewCheckBoxColumn376.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Color
        DataGridViewCheckBoxColumn376.MinimumWidth = 8
        DataGridViewCheckBoxColumn376.Name = "ColPlt700ForeColorCore23"
        DataGridViewCheckBoxColumn376.Width = 50
        '
        'DataGridViewTextBoxColumn1785
        '
        DataGridViewTextBoxColumn1785.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColName
        DataGridViewTextBoxColumn1785.MinimumWidth = 8
        DataGridViewTextBoxColumn1785.Name = "ColPlt700CandidatureV1Core24"
        DataGridViewTextBoxColumn1785.Width = 150
        '
        'DataGridViewTextBoxColumn1786
        '
        DataGridViewTextBoxColumn1786.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColPriorità
        DataGridViewTextBoxColumn1786.MinimumWidth = 8
        DataGridViewTextBoxColumn1786.Name = "ColPlt800PriorityCore24"
        DataGridViewTextBoxColumn1786.Width = 150
        '
        'DataGridViewTextBoxColumn1787
        '
        DataGridViewTextBoxColumn1787.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLTimeout
        DataGridViewTextBoxColumn1787.MinimumWidth = 8
        DataGridViewTextBoxColumn1787.Name = "ColPlt800TimeoutCore24"
        DataGridViewTextBoxColumn1787.Width = 150
        '
        'DataGridViewTextBoxColumn1788
        '
        DataGridViewTextBoxColumn1788.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLThresold
        DataGridViewTextBoxColumn1788.MinimumWidth = 8
        DataGridViewTextBoxColumn1788.Name = "ColPlt800ThresoldCore24"
        DataGridViewTextBoxColumn1788.Width = 150
        '
        'DataGridViewCheckBoxColumn377
        '
        DataGridViewCheckBoxColumn377.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColFrom
        DataGridViewCheckBoxColumn377.MinimumWidth = 8
        DataGridViewCheckBoxColumn377.Name = "ColPlt800FromCore24"
        DataGridViewCheckBoxColumn377.Width = 150
        '
        'DataGridViewTextBoxColumn1789
        '
        DataGridViewTextBoxColumn1789.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto
        DataGridViewTextBoxColumn1789.MinimumWidth = 8
        DataGridViewTextBoxColumn1789.Name = "ColPlt800ToCore24"
        DataGridViewTextBoxColumn1789.Width = 150
        '
        'DataGridViewTextBoxColumn1790
        '
        DataGridViewTextBoxColumn1790.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto1
        DataGridViewTextBoxColumn1790.MinimumWidth = 8
        DataGridViewTextBoxColumn1790.Name = "ColPlt800ToMaxCore24"
        DataGridViewTextBoxColumn1790.Width = 150
        '
        'DataGridViewTextBoxColumn1791
        '
        DataGridViewTextBoxColumn1791.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ActionOnCloud
        DataGridViewTextBoxColumn1791.MinimumWidth = 8
        DataGridViewTextBoxColumn1791.Name = "ColPlt800IncrementalCore24"
        DataGridViewTextBoxColumn1791.Width = 50
        '
        'DataGridViewTextBoxColumn1792
        '
        DataGridViewTextBoxColumn1792.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Send
        DataGridViewTextBoxColumn1792.MinimumWidth = 8
        DataGridViewTextBoxColumn1792.Name = "ColPlt800CloudCore24"
        DataGridViewTextBoxColumn1792.Width = 50
        '
        'DataGridViewTextBoxColumn1793
        '
        DataGridViewTextBoxColumn1793.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColNewVal
        DataGridViewTextBoxColumn1793.MinimumWidth = 8
        DataGridViewTextBoxColumn1793.Name = "ColPlt800NewValueCore24"
        DataGridViewTextBoxColumn1793.Width = 50
        '
        'DataGridViewCheckBoxColumn378
        '
        DataGridViewCheckBoxColumn378.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Color
        DataGridViewCheckBoxColumn378.MinimumWidth = 8
        DataGridViewCheckBoxColumn378.Name = "ColPlt800ForeColorCore24"
        DataGridViewCheckBoxColumn378.Width = 50
        '
        'DataGridViewTextBoxColumn1794
        '
        DataGridViewTextBoxColumn1794.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColName
        DataGridViewTextBoxColumn1794.MinimumWidth = 8
        DataGridViewTextBoxColumn1794.Name = "ColPlt800CandidatureV1Core25"
        DataGridViewTextBoxColumn1794.Width = 150
        '
        'DataGridViewTextBoxColumn1795
        '
        DataGridViewTextBoxColumn1795.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColPriorità
        DataGridViewTextBoxColumn1795.MinimumWidth = 8
        DataGridViewTextBoxColumn1795.Name = "ColPlt900PriorityCore25"
        DataGridViewTextBoxColumn1795.Width = 150
        '
        'DataGridViewTextBoxColumn1796
        '
        DataGridViewTextBoxColumn1796.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLTimeout
        DataGridViewTextBoxColumn1796.MinimumWidth = 8
        DataGridViewTextBoxColumn1796.Name = "ColPlt900TimeoutCore25"
        DataGridViewTextBoxColumn1796.Width = 150
        '
        'DataGridViewTextBoxColumn1797
        '
        DataGridViewTextBoxColumn1797.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLThresold
        DataGridViewTextBoxColumn1797.MinimumWidth = 8
        DataGridViewTextBoxColumn1797.Name = "ColPlt900ThresoldCore25"
        DataGridViewTextBoxColumn1797.Width = 150
        '
        'DataGridViewCheckBoxColumn379
        '
        DataGridViewCheckBoxColumn379.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColFrom
        DataGridViewCheckBoxColumn379.MinimumWidth = 8
        DataGridViewCheckBoxColumn379.Name = "ColPlt900FromCore25"
        DataGridViewCheckBoxColumn379.Width = 150
        '
        'DataGridViewTextBoxColumn1798
        '
        DataGridViewTextBoxColumn1798.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto
        DataGridViewTextBoxColumn1798.MinimumWidth = 8
        DataGridViewTextBoxColumn1798.Name = "ColPlt900ToCore25"
        DataGridViewTextBoxColumn1798.Width = 150
        '
        'DataGridViewTextBoxColumn1799
        '
        DataGridViewTextBoxColumn1799.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto1
        DataGridViewTextBoxColumn1799.MinimumWidth = 8
        DataGridViewTextBoxColumn1799.Name = "ColPlt900ToMaxCore25"
        DataGridViewTextBoxColumn1799.Width = 150
        '
        'DataGridViewTextBoxColumn1800
        '
        DataGridViewTextBoxColumn1800.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ActionOnCloud
        DataGridViewTextBoxColumn1800.MinimumWidth = 8
        DataGridViewTextBoxColumn1800.Name = "ColPlt900IncrementalCore25"
        DataGridViewTextBoxColumn1800.Width = 50
        '
        'DataGridViewTextBoxColumn1801
        '
        DataGridViewTextBoxColumn1801.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Send
        DataGridViewTextBoxColumn1801.MinimumWidth = 8
        DataGridViewTextBoxColumn1801.Name = "ColPlt900CloudCore25"
        DataGridViewTextBoxColumn1801.Width = 50
        '
        'DataGridViewTextBoxColumn1802
        '
        DataGridViewTextBoxColumn1802.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColNewVal
        DataGridViewTextBoxColumn1802.MinimumWidth = 8
        DataGridViewTextBoxColumn1802.Name = "ColPlt900NewValueCore25"
        DataGridViewTextBoxColumn1802.Width = 50
        '
        'DataGridViewCheckBoxColumn380
        '
        DataGridViewCheckBoxColumn380.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Color
        DataGridViewCheckBoxColumn380.MinimumWidth = 8
        DataGridViewCheckBoxColumn380.Name = "ColPlt900ForeColorCore25"
        DataGridViewCheckBoxColumn380.Width = 50
        '
        'DataGridViewTextBoxColumn1803
        '
        DataGridViewTextBoxColumn1803.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColName
        DataGridViewTextBoxColumn1803.MinimumWidth = 8
        DataGridViewTextBoxColumn1803.Name = "ColPlt900CandidatureV1Core26"
        DataGridViewTextBoxColumn1803.Width = 150
        '
        'DataGridViewTextBoxColumn1804
        '
        DataGridViewTextBoxColumn1804.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColPriorità
        DataGridViewTextBoxColumn1804.MinimumWidth = 8
        DataGridViewTextBoxColumn1804.Name = "ColPlt950PriorityCore26"
        DataGridViewTextBoxColumn1804.Width = 150
        '
        'DataGridViewTextBoxColumn1805
        '
        DataGridViewTextBoxColumn1805.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLTimeout
        DataGridViewTextBoxColumn1805.MinimumWidth = 8
        DataGridViewTextBoxColumn1805.Name = "ColPlt950TimeoutCore26"
        DataGridViewTextBoxColumn1805.Width = 150
        '
        'DataGridViewTextBoxColumn1806
        '
        DataGridViewTextBoxColumn1806.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLThresold
        DataGridViewTextBoxColumn1806.MinimumWidth = 8
        DataGridViewTextBoxColumn1806.Name = "ColPlt950ThresoldCore26"
        DataGridViewTextBoxColumn1806.Width = 150
        '
        'DataGridViewCheckBoxColumn381
        '
        DataGridViewCheckBoxColumn381.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColFrom
        DataGridViewCheckBoxColumn381.MinimumWidth = 8
        DataGridViewCheckBoxColumn381.Name = "ColPlt950FromCore26"
        DataGridViewCheckBoxColumn381.Width = 150
        '
        'DataGridViewTextBoxColumn1807
        '
        DataGridViewTextBoxColumn1807.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto
        DataGridViewTextBoxColumn1807.MinimumWidth = 8
        DataGridViewTextBoxColumn1807.Name = "ColPlt950ToCore26"
        DataGridViewTextBoxColumn1807.Width = 150
        '
        'DataGridViewTextBoxColumn1808
        '
        DataGridViewTextBoxColumn1808.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto1
        DataGridViewTextBoxColumn1808.MinimumWidth = 8
        DataGridViewTextBoxColumn1808.Name = "ColPlt950ToMaxCore26"
        DataGridViewTextBoxColumn1808.Width = 150
        '
        'DataGridViewTextBoxColumn1809
        '
        DataGridViewTextBoxColumn1809.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ActionOnCloud
        DataGridViewTextBoxColumn1809.MinimumWidth = 8
        DataGridViewTextBoxColumn1809.Name = "ColPlt950IncrementalCore26"
        DataGridViewTextBoxColumn1809.Width = 50
        '
        'DataGridViewTextBoxColumn1810
        '
        DataGridViewTextBoxColumn1810.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Send
        DataGridViewTextBoxColumn1810.MinimumWidth = 8
        DataGridViewTextBoxColumn1810.Name = "ColPlt950CloudCore26"
        DataGridViewTextBoxColumn1810.Width = 50
        '
        'DataGridViewTextBoxColumn1811
        '
        DataGridViewTextBoxColumn1811.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColNewVal
        DataGridViewTextBoxColumn1811.MinimumWidth = 8
        DataGridViewTextBoxColumn1811.Name = "ColPlt950NewValueCore26"
        DataGridViewTextBoxColumn1811.Width = 50
        '
        'DataGridViewCheckBoxColumn382
        '
        DataGridViewCheckBoxColumn382.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Color
        DataGridViewCheckBoxColumn382.MinimumWidth = 8
        DataGridViewCheckBoxColumn382.Name = "ColPlt950ForeColorCore26"
        DataGridViewCheckBoxColumn382.Width = 50
        '
        'DataGridViewTextBoxColumn1812
        '
        DataGridViewTextBoxColumn1812.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColName
        DataGridViewTextBoxColumn1812.MinimumWidth = 8
        DataGridViewTextBoxColumn1812.Name = "ColPlt950CandidatureV1Core27"
        DataGridViewTextBoxColumn1812.Width = 150
        '
        'DataGridViewTextBoxColumn1813
        '
        DataGridViewTextBoxColumn1813.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColPriorità
        DataGridViewTextBoxColumn1813.MinimumWidth = 8
        DataGridViewTextBoxColumn1813.Name = "ColPlt1000PriorityCore27"
        DataGridViewTextBoxColumn1813.Width = 150
        '
        'DataGridViewTextBoxColumn1814
        '
        DataGridViewTextBoxColumn1814.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLTimeout
        DataGridViewTextBoxColumn1814.MinimumWidth = 8
        DataGridViewTextBoxColumn1814.Name = "ColPlt1000TimeoutCore27"
        DataGridViewTextBoxColumn1814.Width = 150
        '
        'DataGridViewTextBoxColumn1815
        '
        DataGridViewTextBoxColumn1815.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLThresold
        DataGridViewTextBoxColumn1815.MinimumWidth = 8
        DataGridViewTextBoxColumn1815.Name = "ColPlt1000ThresoldCore27"
        DataGridViewTextBoxColumn1815.Width = 150
        '
        'DataGridViewCheckBoxColumn383
        '
        DataGridViewCheckBoxColumn383.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColFrom
        DataGridViewCheckBoxColumn383.MinimumWidth = 8
        DataGridViewCheckBoxColumn383.Name = "ColPlt1000FromCore27"
        DataGridViewCheckBoxColumn383.Width = 150
        '
        'DataGridViewTextBoxColumn1816
        '
        DataGridViewTextBoxColumn1816.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto
        DataGridViewTextBoxColumn1816.MinimumWidth = 8
        DataGridViewTextBoxColumn1816.Name = "ColPlt1000ToCore27"
        DataGridViewTextBoxColumn1816.Width = 150
        '
        'DataGridViewTextBoxColumn1817
        '
        DataGridViewTextBoxColumn1817.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto1
        DataGridViewTextBoxColumn1817.MinimumWidth = 8
        DataGridViewTextBoxColumn1817.Name = "ColPlt1000ToMaxCore27"
        DataGridViewTextBoxColumn1817.Width = 150
        '
        'DataGridViewTextBoxColumn1818
        '
        DataGridViewTextBoxColumn1818.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ActionOnCloud
        DataGridViewTextBoxColumn1818.MinimumWidth = 8
        DataGridViewTextBoxColumn1818.Name = "ColPlt1000IncrementalCore27"
        DataGridViewTextBoxColumn1818.Width = 50
        '
        'DataGridViewTextBoxColumn1819
        '
        DataGridViewTextBoxColumn1819.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Send
        DataGridViewTextBoxColumn1819.MinimumWidth = 8
        DataGridViewTextBoxColumn1819.Name = "ColPlt1000CloudCore27"
        DataGridViewTextBoxColumn1819.Width = 50
        '
        'DataGridViewTextBoxColumn1820
        '
        DataGridViewTextBoxColumn1820.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColNewVal
        DataGridViewTextBoxColumn1820.MinimumWidth = 8
        DataGridViewTextBoxColumn1820.Name = "ColPlt1000NewValueCore27"
        DataGridViewTextBoxColumn1820.Width = 50
        '
        'DataGridViewCheckBoxColumn384
        '
        DataGridViewCheckBoxColumn384.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Color
        DataGridViewCheckBoxColumn384.MinimumWidth = 8
        DataGridViewCheckBoxColumn384.Name = "ColPlt1000ForeColorCore27"
        DataGridViewCheckBoxColumn384.Width = 50
        '
        'DataGridViewTextBoxColumn1821
        '
        DataGridViewTextBoxColumn1821.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColName
        DataGridViewTextBoxColumn1821.MinimumWidth = 8
        DataGridViewTextBoxColumn1821.Name = "ColPlt1000CandidatureV1Core28"
        DataGridViewTextBoxColumn1821.Width = 150
        '
        'DataGridViewTextBoxColumn1822
        '
        DataGridViewTextBoxColumn1822.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColPriorità
        DataGridViewTextBoxColumn1822.MinimumWidth = 8
        DataGridViewTextBoxColumn1822.Name = "ColPlt1100PriorityCore28"
        DataGridViewTextBoxColumn1822.Width = 150
        '
        'DataGridViewTextBoxColumn1823
        '
        DataGridViewTextBoxColumn1823.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLTimeout
        DataGridViewTextBoxColumn1823.MinimumWidth = 8
        DataGridViewTextBoxColumn1823.Name = "ColPlt1100TimeoutCore28"
        DataGridViewTextBoxColumn1823.Width = 150
        '
        'DataGridViewTextBoxColumn1824
        '
        DataGridViewTextBoxColumn1824.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLThresold
        DataGridViewTextBoxColumn1824.MinimumWidth = 8
        DataGridViewTextBoxColumn1824.Name = "ColPlt1100ThresoldCore28"
        DataGridViewTextBoxColumn1824.Width = 150
        '
        'DataGridViewCheckBoxColumn385
        '
        DataGridViewCheckBoxColumn385.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColFrom
        DataGridViewCheckBoxColumn385.MinimumWidth = 8
        DataGridViewCheckBoxColumn385.Name = "ColPlt1100FromCore28"
        DataGridViewCheckBoxColumn385.Width = 150
        '
        'DataGridViewTextBoxColumn1825
        '
        DataGridViewTextBoxColumn1825.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto
        DataGridViewTextBoxColumn1825.MinimumWidth = 8
        DataGridViewTextBoxColumn1825.Name = "ColPlt1100ToCore28"
        DataGridViewTextBoxColumn1825.Width = 150
        '
        'DataGridViewTextBoxColumn1826
        '
        DataGridViewTextBoxColumn1826.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto1
        DataGridViewTextBoxColumn1826.MinimumWidth = 8
        DataGridViewTextBoxColumn1826.Name = "ColPlt1100ToMaxCore28"
        DataGridViewTextBoxColumn1826.Width = 150
        '
        'DataGridViewTextBoxColumn1827
        '
        DataGridViewTextBoxColumn1827.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ActionOnCloud
        DataGridViewTextBoxColumn1827.MinimumWidth = 8
        DataGridViewTextBoxColumn1827.Name = "ColPlt1100IncrementalCore28"
        DataGridViewTextBoxColumn1827.Width = 50
        '
        'DataGridViewTextBoxColumn1828
        '
        DataGridViewTextBoxColumn1828.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Send
        DataGridViewTextBoxColumn1828.MinimumWidth = 8
        DataGridViewTextBoxColumn1828.Name = "ColPlt1100CloudCore28"
        DataGridViewTextBoxColumn1828.Width = 50
        '
        'DataGridViewTextBoxColumn1829
        '
        DataGridViewTextBoxColumn1829.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColNewVal
        DataGridViewTextBoxColumn1829.MinimumWidth = 8
        DataGridViewTextBoxColumn1829.Name = "ColPlt1100NewValueCore28"
        DataGridViewTextBoxColumn1829.Width = 50
        '
        'DataGridViewCheckBoxColumn386
        '
        DataGridViewCheckBoxColumn386.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Color
        DataGridViewCheckBoxColumn386.MinimumWidth = 8
        DataGridViewCheckBoxColumn386.Name = "ColPlt1100ForeColorCore28"
        DataGridViewCheckBoxColumn386.Width = 50
        '
        'DataGridViewTextBoxColumn1830
        '
        DataGridViewTextBoxColumn1830.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColName
        DataGridViewTextBoxColumn1830.MinimumWidth = 8
        DataGridViewTextBoxColumn1830.Name = "ColPlt1100CandidatureV1Core29"
        DataGridViewTextBoxColumn1830.Width = 150
        '
        'DataGridViewTextBoxColumn1831
        '
        DataGridViewTextBoxColumn1831.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColPriorità
        DataGridViewTextBoxColumn1831.MinimumWidth = 8
        DataGridViewTextBoxColumn1831.Name = "ColPlt1150PriorityCore29"
        DataGridViewTextBoxColumn1831.Width = 150
        '
        'DataGridViewTextBoxColumn1832
        '
        DataGridViewTextBoxColumn1832.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLTimeout
        DataGridViewTextBoxColumn1832.MinimumWidth = 8
        DataGridViewTextBoxColumn1832.Name = "ColPlt1150TimeoutCore29"
        DataGridViewTextBoxColumn1832.Width = 150
        '
        'DataGridViewTextBoxColumn1833
        '
        DataGridViewTextBoxColumn1833.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLThresold
        DataGridViewTextBoxColumn1833.MinimumWidth = 8
        DataGridViewTextBoxColumn1833.Name = "ColPlt1150ThresoldCore29"
        DataGridViewTextBoxColumn1833.Width = 150
        '
        'DataGridViewCheckBoxColumn387
        '
        DataGridViewCheckBoxColumn387.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColFrom
        DataGridViewCheckBoxColumn387.MinimumWidth = 8
        DataGridViewCheckBoxColumn387.Name = "ColPlt1150FromCore29"
        DataGridViewCheckBoxColumn387.Width = 150
        '
        'DataGridViewTextBoxColumn1834
        '
        DataGridViewTextBoxColumn1834.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto
        DataGridViewTextBoxColumn1834.MinimumWidth = 8
        DataGridViewTextBoxColumn1834.Name = "ColPlt1150ToCore29"
        DataGridViewTextBoxColumn1834.Width = 150
        '
        'DataGridViewTextBoxColumn1835
        '
        DataGridViewTextBoxColumn1835.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto1
        DataGridViewTextBoxColumn1835.MinimumWidth = 8
        DataGridViewTextBoxColumn1835.Name = "ColPlt1150ToMaxCore29"
        DataGridViewTextBoxColumn1835.Width = 150
        '
        'DataGridViewTextBoxColumn1836
        '
        DataGridViewTextBoxColumn1836.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ActionOnCloud
        DataGridViewTextBoxColumn1836.MinimumWidth = 8
        DataGridViewTextBoxColumn1836.Name = "ColPlt1150IncrementalCore29"
        DataGridViewTextBoxColumn1836.Width = 50
        '
        'DataGridViewTextBoxColumn1837
        '
        DataGridViewTextBoxColumn1837.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Send
        DataGridViewTextBoxColumn1837.MinimumWidth = 8
        DataGridViewTextBoxColumn1837.Name = "ColPlt1150CloudCore29"
        DataGridViewTextBoxColumn1837.Width = 50
        '
        'DataGridViewTextBoxColumn1838
        '
        DataGridViewTextBoxColumn1838.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColNewVal
        DataGridViewTextBoxColumn1838.MinimumWidth = 8
        DataGridViewTextBoxColumn1838.Name = "ColPlt1150NewValueCore29"
        DataGridViewTextBoxColumn1838.Width = 50
        '
        'DataGridViewCheckBoxColumn388
        '
        DataGridViewCheckBoxColumn388.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Color
        DataGridViewCheckBoxColumn388.MinimumWidth = 8
        DataGridViewCheckBoxColumn388.Name = "ColPlt1150ForeColorCore29"
        DataGridViewCheckBoxColumn388.Width = 50
        '
        'DataGridViewTextBoxColumn1839
        '
        DataGridViewTextBoxColumn1839.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColName
        DataGridViewTextBoxColumn1839.MinimumWidth = 8
        DataGridViewTextBoxColumn1839.Name = "ColPlt1150CandidatureV1Core30"
        DataGridViewTextBoxColumn1839.Width = 150
        '
        'DataGridViewTextBoxColumn1840
        '
        DataGridViewTextBoxColumn1840.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColPriorità
        DataGridViewTextBoxColumn1840.MinimumWidth = 8
        DataGridViewTextBoxColumn1840.Name = "ColPlt1200PriorityCore30"
        DataGridViewTextBoxColumn1840.Width = 150
        '
        'DataGridViewTextBoxColumn1841
        '
        DataGridViewTextBoxColumn1841.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLTimeout
        DataGridViewTextBoxColumn1841.MinimumWidth = 8
        DataGridViewTextBoxColumn1841.Name = "ColPlt1200TimeoutCore30"
        DataGridViewTextBoxColumn1841.Width = 150
        '
        'DataGridViewTextBoxColumn1842
        '
        DataGridViewTextBoxColumn1842.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLThresold
        DataGridViewTextBoxColumn1842.MinimumWidth = 8
        DataGridViewTextBoxColumn1842.Name = "ColPlt1200ThresoldCore30"
        DataGridViewTextBoxColumn1842.Width = 150
        '
        'DataGridViewCheckBoxColumn389
        '
        DataGridViewCheckBoxColumn389.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColFrom
        DataGridViewCheckBoxColumn389.MinimumWidth = 8
        DataGridViewCheckBoxColumn389.Name = "ColPlt1200FromCore30"
        DataGridViewCheckBoxColumn389.Width = 150
        '
        'DataGridViewTextBoxColumn1843
        '
        DataGridViewTextBoxColumn1843.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto
        DataGridViewTextBoxColumn1843.MinimumWidth = 8
        DataGridViewTextBoxColumn1843.Name = "ColPlt1200ToCore30"
        DataGridViewTextBoxColumn1843.Width = 150
        '
        'DataGridViewTextBoxColumn1844
        '
        DataGridViewTextBoxColumn1844.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto1
        DataGridViewTextBoxColumn1844.MinimumWidth = 8
        DataGridViewTextBoxColumn1844.Name = "ColPlt1200ToMaxCore30"
        DataGridViewTextBoxColumn1844.Width = 150
        '
        'DataGridViewTextBoxColumn1845
        '
        DataGridViewTextBoxColumn1845.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ActionOnCloud
        DataGridViewTextBoxColumn1845.MinimumWidth = 8
        DataGridViewTextBoxColumn1845.Name = "ColPlt1200IncrementalCore30"
        DataGridViewTextBoxColumn1845.Width = 50
        '
        'DataGridViewTextBoxColumn1846
        '
        DataGridViewTextBoxColumn1846.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Send
        DataGridViewTextBoxColumn1846.MinimumWidth = 8
        DataGridViewTextBoxColumn1846.Name = "ColPlt1200CloudCore30"
        DataGridViewTextBoxColumn1846.Width = 50
        '
        'DataGridViewTextBoxColumn1847
        '
        DataGridViewTextBoxColumn1847.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColNewVal
        DataGridViewTextBoxColumn1847.MinimumWidth = 8
        DataGridViewTextBoxColumn1847.Name = "ColPlt1200NewValueCore30"
        DataGridViewTextBoxColumn1847.Width = 50
        '
        'DataGridViewCheckBoxColumn390
        '
        DataGridViewCheckBoxColumn390.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Color
        DataGridViewCheckBoxColumn390.MinimumWidth = 8
        DataGridViewCheckBoxColumn390.Name = "ColPlt1200ForeColorCore30"
        DataGridViewCheckBoxColumn390.Width = 50
        '
        'DataGridViewTextBoxColumn1848
        '
        DataGridViewTextBoxColumn1848.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColName
        DataGridViewTextBoxColumn1848.MinimumWidth = 8
        DataGridViewTextBoxColumn1848.Name = "ColPlt1200CandidatureV1Core31"
        DataGridViewTextBoxColumn1848.Width = 150
        '
        'DataGridViewTextBoxColumn1849
        '
        DataGridViewTextBoxColumn1849.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColPriorità
        DataGridViewTextBoxColumn1849.MinimumWidth = 8
        DataGridViewTextBoxColumn1849.Name = "ColPlt1250PriorityCore31"
        DataGridViewTextBoxColumn1849.Width = 150
        '
        'DataGridViewTextBoxColumn1850
        '
        DataGridViewTextBoxColumn1850.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLTimeout
        DataGridViewTextBoxColumn1850.MinimumWidth = 8
        DataGridViewTextBoxColumn1850.Name = "ColPlt1250TimeoutCore31"
        DataGridViewTextBoxColumn1850.Width = 150
        '
        'DataGridViewTextBoxColumn1851
        '
        DataGridViewTextBoxColumn1851.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLThresold
        DataGridViewTextBoxColumn1851.MinimumWidth = 8
        DataGridViewTextBoxColumn1851.Name = "ColPlt1250ThresoldCore31"
        DataGridViewTextBoxColumn1851.Width = 150
        '
        'DataGridViewCheckBoxColumn391
        '
        DataGridViewCheckBoxColumn391.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColFrom
        DataGridViewCheckBoxColumn391.MinimumWidth = 8
        DataGridViewCheckBoxColumn391.Name = "ColPlt1250FromCore31"
        DataGridViewCheckBoxColumn391.Width = 150
        '
        'DataGridViewTextBoxColumn1852
        '
        DataGridViewTextBoxColumn1852.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto
        DataGridViewTextBoxColumn1852.MinimumWidth = 8
        DataGridViewTextBoxColumn1852.Name = "ColPlt1250ToCore31"
        DataGridViewTextBoxColumn1852.Width = 150
        '
        'DataGridViewTextBoxColumn1853
        '
        DataGridViewTextBoxColumn1853.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto1
        DataGridViewTextBoxColumn1853.MinimumWidth = 8
        DataGridViewTextBoxColumn1853.Name = "ColPlt1250ToMaxCore31"
        DataGridViewTextBoxColumn1853.Width = 150
        '
        'DataGridViewTextBoxColumn1854
        '
        DataGridViewTextBoxColumn1854.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ActionOnCloud
        DataGridViewTextBoxColumn1854.MinimumWidth = 8
        DataGridViewTextBoxColumn1854.Name = "ColPlt1250IncrementalCore31"
        DataGridViewTextBoxColumn1854.Width = 50
        '
        'DataGridViewTextBoxColumn1855
        '
        DataGridViewTextBoxColumn1855.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Send
        DataGridViewTextBoxColumn1855.MinimumWidth = 8
        DataGridViewTextBoxColumn1855.Name = "ColPlt1250CloudCore31"
        DataGridViewTextBoxColumn1855.Width = 50
        '
        'DataGridViewTextBoxColumn1856
        '
        DataGridViewTextBoxColumn1856.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColNewVal
        DataGridViewTextBoxColumn1856.MinimumWidth = 8
        DataGridViewTextBoxColumn1856.Name = "ColPlt1250NewValueCore31"
        DataGridViewTextBoxColumn1856.Width = 50
        '
        'DataGridViewCheckBoxColumn392
        '
        DataGridViewCheckBoxColumn392.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Color
        DataGridViewCheckBoxColumn392.MinimumWidth = 8
        DataGridViewCheckBoxColumn392.Name = "ColPlt1250ForeColorCore31"
        DataGridViewCheckBoxColumn392.Width = 50
        '
        'DataGridViewTextBoxColumn1857
        '
        DataGridViewTextBoxColumn1857.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColName
        DataGridViewTextBoxColumn1857.MinimumWidth = 8
        DataGridViewTextBoxColumn1857.Name = "ColPlt1250CandidatureV1Core32"
        DataGridViewTextBoxColumn1857.Width = 150
        '
        'DataGridViewTextBoxColumn1858
        '
        DataGridViewTextBoxColumn1858.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColPriorità
        DataGridViewTextBoxColumn1858.MinimumWidth = 8
        DataGridViewTextBoxColumn1858.Name = "ColPlt1300PriorityCore32"
        DataGridViewTextBoxColumn1858.Width = 150
        '
        'DataGridViewTextBoxColumn1859
        '
        DataGridViewTextBoxColumn1859.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLTimeout
        DataGridViewTextBoxColumn1859.MinimumWidth = 8
        DataGridViewTextBoxColumn1859.Name = "ColPlt1300TimeoutCore32"
        DataGridViewTextBoxColumn1859.Width = 150
        '
        'DataGridViewTextBoxColumn1860
        '
        DataGridViewTextBoxColumn1860.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLThresold
        DataGridViewTextBoxColumn1860.MinimumWidth = 8
        DataGridViewTextBoxColumn1860.Name = "ColPlt1300ThresoldCore32"
        DataGridViewTextBoxColumn1860.Width = 150
        '
        'DataGridViewCheckBoxColumn393
        '
        DataGridViewCheckBoxColumn393.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColFrom
        DataGridViewCheckBoxColumn393.MinimumWidth = 8
        DataGridViewCheckBoxColumn393.Name = "ColPlt1300FromCore32"
        DataGridViewCheckBoxColumn393.Width = 150
        '
        'DataGridViewTextBoxColumn1861
        '
        DataGridViewTextBoxColumn1861.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto
        DataGridViewTextBoxColumn1861.MinimumWidth = 8
        DataGridViewTextBoxColumn1861.Name = "ColPlt1300ToCore32"
        DataGridViewTextBoxColumn1861.Width = 150
        '
        'DataGridViewTextBoxColumn1862
        '
        DataGridViewTextBoxColumn1862.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto1
        DataGridViewTextBoxColumn1862.MinimumWidth = 8
        DataGridViewTextBoxColumn1862.Name = "ColPlt1300ToMaxCore32"
        DataGridViewTextBoxColumn1862.Width = 150
        '
        'DataGridViewTextBoxColumn1863
        '
        DataGridViewTextBoxColumn1863.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ActionOnCloud
        DataGridViewTextBoxColumn1863.MinimumWidth = 8
        DataGridViewTextBoxColumn1863.Name = "ColPlt1300IncrementalCore32"
        DataGridViewTextBoxColumn1863.Width = 50
        '
        'DataGridViewTextBoxColumn1864
        '
        DataGridViewTextBoxColumn1864.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Send
        DataGridViewTextBoxColumn1864.MinimumWidth = 8
        DataGridViewTextBoxColumn1864.Name = "ColPlt1300CloudCore32"
        DataGridViewTextBoxColumn1864.Width = 50
        '
        'DataGridViewTextBoxColumn1865
        '
        DataGridViewTextBoxColumn1865.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColNewVal
        DataGridViewTextBoxColumn1865.MinimumWidth = 8
        DataGridViewTextBoxColumn1865.Name = "ColPlt1300NewValueCore32"
        DataGridViewTextBoxColumn1865.Width = 50
        '
        'DataGridViewCheckBoxColumn394
        '
        DataGridViewCheckBoxColumn394.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Color
        DataGridViewCheckBoxColumn394.MinimumWidth = 8
        DataGridViewCheckBoxColumn394.Name = "ColPlt1300ForeColorCore32"
        DataGridViewCheckBoxColumn394.Width = 50
        '
        'DataGridViewTextBoxColumn1866
        '
        DataGridViewTextBoxColumn1866.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColName
        DataGridViewTextBoxColumn1866.MinimumWidth = 8
        DataGridViewTextBoxColumn1866.Name = "ColPlt1300CandidatureV1Core33"
        DataGridViewTextBoxColumn1866.Width = 150
        '
        'DataGridViewTextBoxColumn1867
        '
        DataGridViewTextBoxColumn1867.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColPriorità
        DataGridViewTextBoxColumn1867.MinimumWidth = 8
        DataGridViewTextBoxColumn1867.Name = "ColPlt1350PriorityCore33"
        DataGridViewTextBoxColumn1867.Width = 150
        '
        'DataGridViewTextBoxColumn1868
        '
        DataGridViewTextBoxColumn1868.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLTimeout
        DataGridViewTextBoxColumn1868.MinimumWidth = 8
        DataGridViewTextBoxColumn1868.Name = "ColPlt1350TimeoutCore33"
        DataGridViewTextBoxColumn1868.Width = 150
        '
        'DataGridViewTextBoxColumn1869
        '
        DataGridViewTextBoxColumn1869.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_CoLThresold
        DataGridViewTextBoxColumn1869.MinimumWidth = 8
        DataGridViewTextBoxColumn1869.Name = "ColPlt1350ThresoldCore33"
        DataGridViewTextBoxColumn1869.Width = 150
        '
        'DataGridViewCheckBoxColumn395
        '
        DataGridViewCheckBoxColumn395.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ColFrom
        DataGridViewCheckBoxColumn395.MinimumWidth = 8
        DataGridViewCheckBoxColumn395.Name = "ColPlt1350FromCore33"
        DataGridViewCheckBoxColumn395.Width = 150
        '
        'DataGridViewTextBoxColumn1870
        '
        DataGridViewTextBoxColumn1870.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto
        DataGridViewTextBoxColumn1870.MinimumWidth = 8
        DataGridViewTextBoxColumn1870.Name = "ColPlt1350ToCore33"
        DataGridViewTextBoxColumn1870.Width = 150
        '
        'DataGridViewTextBoxColumn1871
        '
        DataGridViewTextBoxColumn1871.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Coltto1
        DataGridViewTextBoxColumn1871.MinimumWidth = 8
        DataGridViewTextBoxColumn1871.Name = "ColPlt1350ToMaxCore33"
        DataGridViewTextBoxColumn1871.Width = 150
        '
        'DataGridViewTextBoxColumn1872
        '
        DataGridViewTextBoxColumn1872.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_ActionOnCloud
        DataGridViewTextBoxColumn1872.MinimumWidth = 8
        DataGridViewTextBoxColumn1872.Name = "ColPlt1350IncrementalCore33"
        DataGridViewTextBoxColumn1872.Width = 50
        '
        'DataGridViewTextBoxColumn1873
        '
        DataGridViewTextBoxColumn1873.HeaderText = Global.ValleFen.My.Resources.LanguageServer.Dashboard_Send
        DataGridViewTextBoxColumn1873.MinimumWidth = 8
    End Sub

End Class
