<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog_ItemSelect
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    'NOTE: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ListViewGroup2 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("交通工具", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewItem70 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("動力鐵軌", "0027-動力鐵軌.png")
        Dim ListViewItem71 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("感測鐵軌", "0028-感測鐵軌.png")
        Dim ListViewItem72 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("鐵軌", "0066-鐵軌.png")
        Dim ListViewItem73 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("觸發鐵軌", "0157-觸發鐵軌.png")
        Dim ListViewItem74 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("礦車", "0328-礦車.png")
        Dim ListViewItem75 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("鞍", "0329-鞍.png")
        Dim ListViewItem76 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("橡木船", "0333-橡木船.png")
        Dim ListViewItem77 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("儲物箱礦車", "0342-儲物箱礦車.png")
        Dim ListViewItem78 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("熔爐礦車", "0343-熔爐礦車.png")
        Dim ListViewItem79 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("胡蘿蔔釣竿", "0398-胡蘿蔔釣竿.png")
        Dim ListViewItem80 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("TNT礦車", "0407-TNT礦車.png")
        Dim ListViewItem81 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("漏斗礦車", "0408-漏斗礦車.png")
        Dim ListViewItem82 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("鞘翅", "0443-鞘翅.png")
        Dim ListViewItem83 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("杉木船", "0444-杉木船.png")
        Dim ListViewItem84 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("樺木船", "0445-樺木船.png")
        Dim ListViewItem85 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("叢林木船", "0446-叢林木船.png")
        Dim ListViewItem86 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("相思木船", "0447-相思木船.png")
        Dim ListViewItem87 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("黑橡木船", "0448-黑橡木船.png")
        Dim ListViewGroup3 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("食品類", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewItem88 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("蘋果", "0260-蘋果.png")
        Dim ListViewItem89 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("蘑菇湯", "0282-蘑菇湯.png")
        Dim ListViewItem90 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("麵包", "0297-麵包.png")
        Dim ListViewItem91 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("生豬肉", "0319-生豬肉.png")
        Dim ListViewItem92 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("烤豬肉", "0320-烤豬肉.png")
        Dim ListViewItem93 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("金蘋果", "0322-0-金蘋果.png")
        Dim ListViewItem94 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("附魔金蘋果", "0322-1-附魔金蘋果.png")
        Dim ListViewItem95 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("生魚", "0349-0-生魚.png")
        Dim ListViewItem96 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("生鮭魚", "0349-1-生鮭魚.png")
        Dim ListViewItem97 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("小丑魚", "0349-2-小丑魚.png")
        Dim ListViewItem98 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("河豚", "0349-3-河豚.png")
        Dim ListViewItem99 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("烤魚", "0350-0-烤魚.png")
        Dim ListViewItem100 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("烤鮭魚片", "0350-1-烤鮭魚片.png")
        Dim ListViewItem101 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("蛋糕", "0354-蛋糕.png")
        Dim ListViewItem102 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("餅乾", "0357-餅乾.png")
        Dim ListViewItem103 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("西瓜片", "0360-西瓜.png")
        Dim ListViewItem104 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("生牛肉", "0363-生牛肉.png")
        Dim ListViewItem105 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("牛排", "0364-牛排.png")
        Dim ListViewItem106 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("生雞肉", "0365-生雞肉.png")
        Dim ListViewItem107 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("烤雞", "0366-烤雞.png")
        Dim ListViewItem108 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("腐肉", "0367-腐肉.png")
        Dim ListViewItem109 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("蜘蛛眼", "0375-蜘蛛眼.png")
        Dim ListViewItem110 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("胡蘿蔔", "0391-胡蘿蔔.png")
        Dim ListViewItem111 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("馬鈴薯", "0392-馬鈴薯.png")
        Dim ListViewItem112 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("烤馬鈴薯", "0393-烤馬鈴薯.png")
        Dim ListViewItem113 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("毒馬鈴薯", "0394-毒馬鈴薯.png")
        Dim ListViewItem114 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("南瓜派", "0400-南瓜派.png")
        Dim ListViewItem115 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("生兔肉", "0411-生兔肉.png")
        Dim ListViewItem116 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("烤兔肉", "0412-烤兔肉.png")
        Dim ListViewItem117 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("兔肉湯", "0413-兔肉湯.png")
        Dim ListViewItem118 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("生羊肉", "0423-生羊肉.png")
        Dim ListViewItem119 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("烤羊肉", "0424-烤羊肉.png")
        Dim ListViewItem120 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("甜菜根", "0434-甜菜根.png")
        Dim ListViewItem121 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("甜菜湯", "0436-甜菜湯.png")
        Dim ListViewGroup4 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("工具類", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewItem122 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("鐵鏟", "0256-鐵鏟.gif")
        Dim ListViewItem123 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("鐵鎬", "0257-鐵鎬.gif")
        Dim ListViewItem124 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("鐵斧", "0258-鐵斧.gif")
        Dim ListViewItem125 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("打火石", "0259-打火石.gif")
        Dim ListViewItem126 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("木鏟", "0269-木鏟.gif")
        Dim ListViewItem127 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("木鎬", "0270-木鎬.gif")
        Dim ListViewItem128 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("木斧", "0271-木斧.gif")
        Dim ListViewItem129 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("石鏟", "0273-石鏟.png")
        Dim ListViewItem130 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("石鎬", "0274-石鎬.png")
        Dim ListViewItem131 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("石斧", "0275-石斧.png")
        Dim ListViewItem132 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("鑽石鏟", "0277-鑽石鏟.png")
        Dim ListViewItem133 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("鑽石鎬", "0278-鑽石鎬.png")
        Dim ListViewItem134 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("鑽石斧", "0279-鑽石斧.png")
        Dim ListViewItem135 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("金鏟", "0284-金鏟.png")
        Dim ListViewItem136 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("黃金鎬", "0285-黃金鎬.png")
        Dim ListViewItem137 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("金斧", "0286-金斧.png")
        Dim ListViewItem138 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("木鋤", "0290-木鋤.png")
        Dim ListViewItem139 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("石鋤", "0291-石鋤.png")
        Dim ListViewItem140 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("鐵鋤", "0292-鐵鋤.png")
        Dim ListViewItem141 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("鑽石鋤", "0293-鑽石鋤.png")
        Dim ListViewItem142 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("金鋤", "0294-金鋤.png")
        Dim ListViewItem143 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("指南針", "0345-指南針.png")
        Dim ListViewItem144 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("釣竿", "0346-釣竿.png")
        Dim ListViewItem145 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("時鐘", "0347-時鐘.png")
        Dim ListViewItem146 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("剪刀", "0359-剪刀.png")
        Dim ListViewItem147 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("栓繩", "0420-栓繩.png")
        Dim ListViewItem148 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("命名牌", "0421-命名牌.png")
        Dim ListViewItem149 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("附魔書", "0403-附魔書.png")
        Dim ListViewGroup5 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("戰鬥用類", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewItem150 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("弓", "0261-弓.gif")
        Dim ListViewItem151 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("箭矢", "0262-箭矢.gif")
        Dim ListViewItem152 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("鐵劍", "0267-鐵劍.gif")
        Dim ListViewItem153 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("木劍", "0268-木劍.gif")
        Dim ListViewItem154 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("石劍", "0272-石劍.gif")
        Dim ListViewItem155 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("鑽石劍", "0276-鑽石劍.gif")
        Dim ListViewItem156 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("金劍", "0283-金劍.gif")
        Dim ListViewItem157 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("皮革帽子", "0298-皮革帽子.png")
        Dim ListViewItem158 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("皮革上衣", "0299-皮革上衣.png")
        Dim ListViewItem159 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("皮革褲子", "0300-皮革褲子.png")
        Dim ListViewItem160 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("皮革靴子", "0301-皮革靴子.png")
        Dim ListViewItem161 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("鎖鏈頭盔", "0302-鎖鏈頭盔.png")
        Dim ListViewItem162 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("鎖鏈胸甲", "0303-鎖鏈胸甲.png")
        Dim ListViewItem163 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("鎖鏈護腿", "0304-鎖鏈護腿.png")
        Dim ListViewItem164 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("鎖鏈靴子", "0305-鎖鏈靴子.png")
        Dim ListViewItem165 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("鐵製頭盔", "0306-鐵製頭盔.png")
        Dim ListViewItem166 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("鐵製胸甲", "0307-鐵製胸甲.png")
        Dim ListViewItem167 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("鐵製護腿", "0308-鐵製護腿.png")
        Dim ListViewItem168 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("鐵製靴子", "0309-鐵製靴子.png")
        Dim ListViewItem169 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("鑽石頭盔", "0310-鑽石頭盔.png")
        Dim ListViewItem170 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("鑽石胸甲", "0311-鑽石胸甲.png")
        Dim ListViewItem171 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("鑽石護腿", "0312-鑽石護腿.png")
        Dim ListViewItem172 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("鑽石靴子", "0313-鑽石靴子.png")
        Dim ListViewItem173 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("黃金頭盔", "0314-黃金頭盔.png")
        Dim ListViewItem174 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("黃金胸甲", "0315-黃金胸甲.png")
        Dim ListViewItem175 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("黃金護腿", "0316-黃金護腿.png")
        Dim ListViewItem176 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("黃金靴子", "0317-黃金靴子.png")
        Dim ListViewItem177 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("追跡之箭", "0439-追跡之箭.png")
        Dim ListViewItem178 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("藥水箭", "0440-藥水箭.png")
        Dim ListViewItem179 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("盾牌", "0442-盾牌.png")
        Dim ListViewItem180 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("不死圖騰 (僅限1.11)", "0449-不死圖騰.png")
        Dim ListViewItem181 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("不死圖騰", "0449-不死圖騰.png")
        Dim ListViewItem182 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("附魔書", "0403-附魔書.png")
        Dim ListViewGroup6 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("材料類", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewItem183 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("煤炭", "0263-0-煤炭.png")
        Dim ListViewItem184 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("木炭", "0263-1-木炭.png")
        Dim ListViewItem185 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("鑽石", "0264-鑽石.png")
        Dim ListViewItem186 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("鐵錠", "0265-鐵錠.png")
        Dim ListViewItem187 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("金錠", "0266-金錠.png")
        Dim ListViewItem188 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("木棒", "0280-木棒.png")
        Dim ListViewItem189 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("碗", "0281-碗.png")
        Dim ListViewItem190 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("線", "0287-線.png")
        Dim ListViewItem191 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("羽毛", "0288-羽毛.png")
        Dim ListViewItem192 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("火藥", "0289-火藥.png")
        Dim ListViewItem193 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("種子", "0295-種子.png")
        Dim ListViewItem194 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("小麥", "0296-小麥.png")
        Dim ListViewItem195 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("燧石", "0318-燧石.png")
        Dim ListViewItem196 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("皮革", "0334-皮革.png")
        Dim ListViewItem197 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("紅磚頭", "0336-紅磚頭.png")
        Dim ListViewItem198 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("黏土", "0337-黏土.png")
        Dim ListViewItem199 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("甘蔗", "0338-甘蔗.png")
        Dim ListViewItem200 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("雞蛋", "0344-雞蛋.png")
        Dim ListViewItem201 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("螢石粉", "0348-螢石粉.png")
        Dim ListViewItem202 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("墨囊", "0351-0-墨囊.png")
        Dim ListViewItem203 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("玫瑰紅", "0351-1-玫瑰紅.png")
        Dim ListViewItem204 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("仙人掌綠", "0351-2-仙人掌綠.png")
        Dim ListViewItem205 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("可可豆", "0351-3-可可豆.png")
        Dim ListViewItem206 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("青金石", "0351-4-青金石.png")
        Dim ListViewItem207 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("紫色染料", "0351-5-紫色染料.png")
        Dim ListViewItem208 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("青色染料", "0351-6-青色染料.png")
        Dim ListViewItem209 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("淺灰色染料", "0351-7-淺灰色染料.png")
        Dim ListViewItem210 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("灰色染料", "0351-8-灰色染料.png")
        Dim ListViewItem211 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("粉紅色染料", "0351-9-粉紅色染料.png")
        Dim ListViewItem212 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("淺綠染料", "0351-10-淺綠染料.png")
        Dim ListViewItem213 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("蒲公英黃", "0351-11-蒲公英黃.png")
        Dim ListViewItem214 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("淺藍色染料", "0351-12-淺藍色染料.png")
        Dim ListViewItem215 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("洋紅色染料", "0351-13-洋紅色染料.png")
        Dim ListViewItem216 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("橘色染料", "0351-14-橘色染料.png")
        Dim ListViewItem217 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("骨粉", "0351-15-骨粉.png")
        Dim ListViewItem218 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("糖", "0353-糖.png")
        Dim ListViewItem219 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("南瓜種子", "0361-南瓜種子.png")
        Dim ListViewItem220 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("西瓜種子", "0362-西瓜種子.png")
        Dim ListViewItem221 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("烈焰桿", "0369-烈焰桿.png")
        Dim ListViewItem222 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("金粒", "0371-金粒.png")
        Dim ListViewItem223 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("地獄疙瘩", "0372-地域疙瘩.png")
        Dim ListViewItem224 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("綠寶石", "0388-綠寶石.png")
        Dim ListViewItem225 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("地獄之星", "0399-地獄之星.png")
        Dim ListViewItem226 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("地獄磚", "0405-地獄磚.png")
        Dim ListViewItem227 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("地獄石英", "0406-地獄石英.png")
        Dim ListViewItem228 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("海磷碎片", "0409-海磷碎片.png")
        Dim ListViewItem229 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("海磷晶體", "0410-海磷晶體.png")
        Dim ListViewItem230 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("兔子皮", "0415-兔子皮.png")
        Dim ListViewItem231 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("歌萊果", "0432-歌萊果.png")
        Dim ListViewItem232 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("爆開的歌萊果", "0433-爆開的歌萊果.png")
        Dim ListViewItem233 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("甜菜種子", "0435-甜菜種子.png")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog_ItemSelect))
        Dim ListViewGroup1 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("建材類", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("石頭", "0001-0-石頭.png")
        Dim ListViewItem234 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("花崗岩", "0001-1-花崗岩.png")
        Dim ListViewItem235 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("平滑花崗岩", "0001-2-平滑花崗岩.png")
        Dim ListViewItem236 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("閃長岩", "0001-3-閃長岩.png")
        Dim ListViewItem237 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("平滑閃長岩", "0001-4-平滑閃長岩.png")
        Dim ListViewItem238 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("安山岩", "0001-5-安山岩.png")
        Dim ListViewItem239 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("平滑安山岩", "0001-6-平滑安山岩.png")
        Dim ListViewItem240 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("草地", "0002-草地.png")
        Dim ListViewItem241 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("泥土", "0003-0-泥土.png")
        Dim ListViewItem242 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("粗泥", "0003-1-粗泥.png")
        Dim ListViewItem243 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("灰壤", "0003-2-灰壤.png")
        Dim ListViewItem244 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("鵝卵石", "0004-鵝卵石.png")
        Dim ListViewItem245 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("橡木材", "0005-0-橡木材.png")
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_ItemName = New System.Windows.Forms.Label()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Label_ItemID = New System.Windows.Forms.Label()
        Me.TabControl_Item = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.ListView_04Vehicle = New System.Windows.Forms.ListView()
        Me.ImageList_04Vehicle = New System.Windows.Forms.ImageList(Me.components)
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.ListView_06Food = New System.Windows.Forms.ListView()
        Me.ImageList_06Food = New System.Windows.Forms.ImageList(Me.components)
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.ListView_07Tool = New System.Windows.Forms.ListView()
        Me.ImageList_07Tool = New System.Windows.Forms.ImageList(Me.components)
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.ListView_08Fighting = New System.Windows.Forms.ListView()
        Me.ImageList_08Fighting = New System.Windows.Forms.ImageList(Me.components)
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.ListView_10Material = New System.Windows.Forms.ListView()
        Me.ImageList_10Material = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList_Menu = New System.Windows.Forms.ImageList(Me.components)
        Me.GroupBox_ID = New System.Windows.Forms.GroupBox()
        Me.RadioButton_NumberID = New System.Windows.Forms.RadioButton()
        Me.RadioButton_EnglishID = New System.Windows.Forms.RadioButton()
        Me.Group_Durability = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown_Durability = New System.Windows.Forms.NumericUpDown()
        Me.Label_MaxDurability = New System.Windows.Forms.Label()
        Me.TrackBar_Durability = New System.Windows.Forms.TrackBar()
        Me.ImageList_01Blocks = New System.Windows.Forms.ImageList(Me.components)
        Me.ListView_01Blocks = New System.Windows.Forms.ListView()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControl_Item.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox_ID.SuspendLayout()
        Me.Group_Durability.SuspendLayout()
        CType(Me.NumericUpDown_Durability, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Durability, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label_ItemName, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_ItemID, 0, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 427)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(429, 56)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label_ItemName
        '
        Me.Label_ItemName.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_ItemName.AutoSize = True
        Me.Label_ItemName.Location = New System.Drawing.Point(3, 7)
        Me.Label_ItemName.Name = "Label_ItemName"
        Me.Label_ItemName.Size = New System.Drawing.Size(90, 12)
        Me.Label_ItemName.TabIndex = 2
        Me.Label_ItemName.Text = "道具名：<None>"
        Me.Label_ItemName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(353, 31)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(71, 21)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "取消"
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(353, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(71, 21)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "確定 (&O)"
        '
        'Label_ItemID
        '
        Me.Label_ItemID.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_ItemID.AutoSize = True
        Me.Label_ItemID.Location = New System.Drawing.Point(3, 35)
        Me.Label_ItemID.Name = "Label_ItemID"
        Me.Label_ItemID.Size = New System.Drawing.Size(216, 12)
        Me.Label_ItemID.TabIndex = 4
        Me.Label_ItemID.Text = "道具ID：<NaN> , <None> ，副ID：<NaN>"
        Me.Label_ItemID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabControl_Item
        '
        Me.TabControl_Item.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl_Item.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl_Item.Controls.Add(Me.TabPage1)
        Me.TabControl_Item.Controls.Add(Me.TabPage2)
        Me.TabControl_Item.Controls.Add(Me.TabPage3)
        Me.TabControl_Item.Controls.Add(Me.TabPage4)
        Me.TabControl_Item.Controls.Add(Me.TabPage5)
        Me.TabControl_Item.Controls.Add(Me.TabPage6)
        Me.TabControl_Item.Controls.Add(Me.TabPage7)
        Me.TabControl_Item.Controls.Add(Me.TabPage8)
        Me.TabControl_Item.Controls.Add(Me.TabPage9)
        Me.TabControl_Item.Controls.Add(Me.TabPage10)
        Me.TabControl_Item.ImageList = Me.ImageList_Menu
        Me.TabControl_Item.Location = New System.Drawing.Point(12, 12)
        Me.TabControl_Item.Multiline = True
        Me.TabControl_Item.Name = "TabControl_Item"
        Me.TabControl_Item.SelectedIndex = 0
        Me.TabControl_Item.Size = New System.Drawing.Size(429, 333)
        Me.TabControl_Item.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ListView_01Blocks)
        Me.TabPage1.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.TabPage1.ImageIndex = 0
        Me.TabPage1.Location = New System.Drawing.Point(4, 51)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(421, 278)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "建材類"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.ImageIndex = 1
        Me.TabPage2.Location = New System.Drawing.Point(4, 51)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(421, 278)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "裝飾類"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.ImageIndex = 2
        Me.TabPage3.Location = New System.Drawing.Point(4, 51)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(421, 278)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "紅石類"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.ListView_04Vehicle)
        Me.TabPage4.ImageIndex = 3
        Me.TabPage4.Location = New System.Drawing.Point(4, 51)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(421, 278)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "交通工具"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'ListView_04Vehicle
        '
        Me.ListView_04Vehicle.Dock = System.Windows.Forms.DockStyle.Fill
        ListViewGroup2.Header = "交通工具"
        ListViewGroup2.Name = "ListViewGroup1"
        Me.ListView_04Vehicle.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup2})
        ListViewItem70.Group = ListViewGroup2
        ListViewItem71.Group = ListViewGroup2
        ListViewItem72.Group = ListViewGroup2
        ListViewItem73.Group = ListViewGroup2
        ListViewItem74.Group = ListViewGroup2
        ListViewItem75.Group = ListViewGroup2
        ListViewItem76.Group = ListViewGroup2
        ListViewItem77.Group = ListViewGroup2
        ListViewItem78.Group = ListViewGroup2
        ListViewItem79.Group = ListViewGroup2
        ListViewItem80.Group = ListViewGroup2
        ListViewItem81.Group = ListViewGroup2
        ListViewItem82.Group = ListViewGroup2
        ListViewItem83.Group = ListViewGroup2
        ListViewItem84.Group = ListViewGroup2
        ListViewItem85.Group = ListViewGroup2
        ListViewItem86.Group = ListViewGroup2
        ListViewItem87.Group = ListViewGroup2
        Me.ListView_04Vehicle.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem70, ListViewItem71, ListViewItem72, ListViewItem73, ListViewItem74, ListViewItem75, ListViewItem76, ListViewItem77, ListViewItem78, ListViewItem79, ListViewItem80, ListViewItem81, ListViewItem82, ListViewItem83, ListViewItem84, ListViewItem85, ListViewItem86, ListViewItem87})
        Me.ListView_04Vehicle.LargeImageList = Me.ImageList_04Vehicle
        Me.ListView_04Vehicle.Location = New System.Drawing.Point(0, 0)
        Me.ListView_04Vehicle.Name = "ListView_04Vehicle"
        Me.ListView_04Vehicle.Size = New System.Drawing.Size(421, 278)
        Me.ListView_04Vehicle.SmallImageList = Me.ImageList_04Vehicle
        Me.ListView_04Vehicle.TabIndex = 1
        Me.ListView_04Vehicle.UseCompatibleStateImageBehavior = False
        '
        'ImageList_04Vehicle
        '
        Me.ImageList_04Vehicle.ImageStream = CType(resources.GetObject("ImageList_04Vehicle.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList_04Vehicle.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList_04Vehicle.Images.SetKeyName(0, "0027-動力鐵軌.png")
        Me.ImageList_04Vehicle.Images.SetKeyName(1, "0028-感測鐵軌.png")
        Me.ImageList_04Vehicle.Images.SetKeyName(2, "0066-鐵軌.png")
        Me.ImageList_04Vehicle.Images.SetKeyName(3, "0157-觸發鐵軌.png")
        Me.ImageList_04Vehicle.Images.SetKeyName(4, "0328-礦車.png")
        Me.ImageList_04Vehicle.Images.SetKeyName(5, "0329-鞍.png")
        Me.ImageList_04Vehicle.Images.SetKeyName(6, "0333-橡木船.png")
        Me.ImageList_04Vehicle.Images.SetKeyName(7, "0342-儲物箱礦車.png")
        Me.ImageList_04Vehicle.Images.SetKeyName(8, "0343-熔爐礦車.png")
        Me.ImageList_04Vehicle.Images.SetKeyName(9, "0398-胡蘿蔔釣竿.png")
        Me.ImageList_04Vehicle.Images.SetKeyName(10, "0407-TNT礦車.png")
        Me.ImageList_04Vehicle.Images.SetKeyName(11, "0408-漏斗礦車.png")
        Me.ImageList_04Vehicle.Images.SetKeyName(12, "0443-鞘翅.png")
        Me.ImageList_04Vehicle.Images.SetKeyName(13, "0444-杉木船.png")
        Me.ImageList_04Vehicle.Images.SetKeyName(14, "0445-樺木船.png")
        Me.ImageList_04Vehicle.Images.SetKeyName(15, "0446-叢林木船.png")
        Me.ImageList_04Vehicle.Images.SetKeyName(16, "0447-相思木船.png")
        Me.ImageList_04Vehicle.Images.SetKeyName(17, "0448-黑橡木船.png")
        '
        'TabPage5
        '
        Me.TabPage5.ImageIndex = 4
        Me.TabPage5.Location = New System.Drawing.Point(4, 51)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(421, 278)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "雜項類"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.ListView_06Food)
        Me.TabPage6.ImageIndex = 5
        Me.TabPage6.Location = New System.Drawing.Point(4, 51)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(421, 278)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "食品類"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'ListView_06Food
        '
        Me.ListView_06Food.Dock = System.Windows.Forms.DockStyle.Fill
        ListViewGroup3.Header = "食品類"
        ListViewGroup3.Name = "ListViewGroup1"
        Me.ListView_06Food.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup3})
        ListViewItem88.Group = ListViewGroup3
        ListViewItem89.Group = ListViewGroup3
        ListViewItem90.Group = ListViewGroup3
        ListViewItem91.Group = ListViewGroup3
        ListViewItem92.Group = ListViewGroup3
        ListViewItem93.Group = ListViewGroup3
        ListViewItem94.Group = ListViewGroup3
        ListViewItem95.Group = ListViewGroup3
        ListViewItem96.Group = ListViewGroup3
        ListViewItem97.Group = ListViewGroup3
        ListViewItem98.Group = ListViewGroup3
        ListViewItem99.Group = ListViewGroup3
        ListViewItem100.Group = ListViewGroup3
        ListViewItem101.Group = ListViewGroup3
        ListViewItem102.Group = ListViewGroup3
        ListViewItem103.Group = ListViewGroup3
        ListViewItem104.Group = ListViewGroup3
        ListViewItem105.Group = ListViewGroup3
        ListViewItem106.Group = ListViewGroup3
        ListViewItem107.Group = ListViewGroup3
        ListViewItem108.Group = ListViewGroup3
        ListViewItem109.Group = ListViewGroup3
        ListViewItem110.Group = ListViewGroup3
        ListViewItem111.Group = ListViewGroup3
        ListViewItem112.Group = ListViewGroup3
        ListViewItem113.Group = ListViewGroup3
        ListViewItem114.Group = ListViewGroup3
        ListViewItem115.Group = ListViewGroup3
        ListViewItem116.Group = ListViewGroup3
        ListViewItem117.Group = ListViewGroup3
        ListViewItem118.Group = ListViewGroup3
        ListViewItem119.Group = ListViewGroup3
        ListViewItem120.Group = ListViewGroup3
        ListViewItem121.Group = ListViewGroup3
        Me.ListView_06Food.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem88, ListViewItem89, ListViewItem90, ListViewItem91, ListViewItem92, ListViewItem93, ListViewItem94, ListViewItem95, ListViewItem96, ListViewItem97, ListViewItem98, ListViewItem99, ListViewItem100, ListViewItem101, ListViewItem102, ListViewItem103, ListViewItem104, ListViewItem105, ListViewItem106, ListViewItem107, ListViewItem108, ListViewItem109, ListViewItem110, ListViewItem111, ListViewItem112, ListViewItem113, ListViewItem114, ListViewItem115, ListViewItem116, ListViewItem117, ListViewItem118, ListViewItem119, ListViewItem120, ListViewItem121})
        Me.ListView_06Food.LargeImageList = Me.ImageList_06Food
        Me.ListView_06Food.Location = New System.Drawing.Point(0, 0)
        Me.ListView_06Food.Name = "ListView_06Food"
        Me.ListView_06Food.Size = New System.Drawing.Size(421, 278)
        Me.ListView_06Food.SmallImageList = Me.ImageList_06Food
        Me.ListView_06Food.TabIndex = 1
        Me.ListView_06Food.UseCompatibleStateImageBehavior = False
        '
        'ImageList_06Food
        '
        Me.ImageList_06Food.ImageStream = CType(resources.GetObject("ImageList_06Food.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList_06Food.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList_06Food.Images.SetKeyName(0, "0260-蘋果.png")
        Me.ImageList_06Food.Images.SetKeyName(1, "0282-蘑菇湯.png")
        Me.ImageList_06Food.Images.SetKeyName(2, "0297-麵包.png")
        Me.ImageList_06Food.Images.SetKeyName(3, "0319-生豬肉.png")
        Me.ImageList_06Food.Images.SetKeyName(4, "0320-烤豬肉.png")
        Me.ImageList_06Food.Images.SetKeyName(5, "0322-0-金蘋果.png")
        Me.ImageList_06Food.Images.SetKeyName(6, "0322-1-附魔金蘋果.png")
        Me.ImageList_06Food.Images.SetKeyName(7, "0349-0-生魚.png")
        Me.ImageList_06Food.Images.SetKeyName(8, "0349-1-生鮭魚.png")
        Me.ImageList_06Food.Images.SetKeyName(9, "0349-2-小丑魚.png")
        Me.ImageList_06Food.Images.SetKeyName(10, "0349-3-河豚.png")
        Me.ImageList_06Food.Images.SetKeyName(11, "0350-0-烤魚.png")
        Me.ImageList_06Food.Images.SetKeyName(12, "0350-1-烤鮭魚片.png")
        Me.ImageList_06Food.Images.SetKeyName(13, "0354-蛋糕.png")
        Me.ImageList_06Food.Images.SetKeyName(14, "0357-餅乾.png")
        Me.ImageList_06Food.Images.SetKeyName(15, "0360-西瓜.png")
        Me.ImageList_06Food.Images.SetKeyName(16, "0363-生牛肉.png")
        Me.ImageList_06Food.Images.SetKeyName(17, "0364-牛排.png")
        Me.ImageList_06Food.Images.SetKeyName(18, "0365-生雞肉.png")
        Me.ImageList_06Food.Images.SetKeyName(19, "0366-烤雞.png")
        Me.ImageList_06Food.Images.SetKeyName(20, "0367-腐肉.png")
        Me.ImageList_06Food.Images.SetKeyName(21, "0375-蜘蛛眼.png")
        Me.ImageList_06Food.Images.SetKeyName(22, "0391-胡蘿蔔.png")
        Me.ImageList_06Food.Images.SetKeyName(23, "0392-馬鈴薯.png")
        Me.ImageList_06Food.Images.SetKeyName(24, "0393-烤馬鈴薯.png")
        Me.ImageList_06Food.Images.SetKeyName(25, "0394-毒馬鈴薯.png")
        Me.ImageList_06Food.Images.SetKeyName(26, "0400-南瓜派.png")
        Me.ImageList_06Food.Images.SetKeyName(27, "0411-生兔肉.png")
        Me.ImageList_06Food.Images.SetKeyName(28, "0412-烤兔肉.png")
        Me.ImageList_06Food.Images.SetKeyName(29, "0413-兔肉湯.png")
        Me.ImageList_06Food.Images.SetKeyName(30, "0423-生羊肉.png")
        Me.ImageList_06Food.Images.SetKeyName(31, "0424-烤羊肉.png")
        Me.ImageList_06Food.Images.SetKeyName(32, "0434-甜菜根.png")
        Me.ImageList_06Food.Images.SetKeyName(33, "0436-甜菜湯.png")
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.ListView_07Tool)
        Me.TabPage7.ImageIndex = 6
        Me.TabPage7.Location = New System.Drawing.Point(4, 51)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(421, 278)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "工具類"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'ListView_07Tool
        '
        Me.ListView_07Tool.Dock = System.Windows.Forms.DockStyle.Fill
        ListViewGroup4.Header = "工具類"
        ListViewGroup4.Name = "ListViewGroup1"
        Me.ListView_07Tool.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup4})
        ListViewItem122.Group = ListViewGroup4
        ListViewItem123.Group = ListViewGroup4
        ListViewItem124.Group = ListViewGroup4
        ListViewItem125.Group = ListViewGroup4
        ListViewItem126.Group = ListViewGroup4
        ListViewItem127.Group = ListViewGroup4
        ListViewItem128.Group = ListViewGroup4
        ListViewItem129.Group = ListViewGroup4
        ListViewItem130.Group = ListViewGroup4
        ListViewItem131.Group = ListViewGroup4
        ListViewItem132.Group = ListViewGroup4
        ListViewItem133.Group = ListViewGroup4
        ListViewItem134.Group = ListViewGroup4
        ListViewItem135.Group = ListViewGroup4
        ListViewItem136.Group = ListViewGroup4
        ListViewItem137.Group = ListViewGroup4
        ListViewItem138.Group = ListViewGroup4
        ListViewItem139.Group = ListViewGroup4
        ListViewItem140.Group = ListViewGroup4
        ListViewItem141.Group = ListViewGroup4
        ListViewItem142.Group = ListViewGroup4
        ListViewItem143.Group = ListViewGroup4
        ListViewItem144.Group = ListViewGroup4
        ListViewItem145.Group = ListViewGroup4
        ListViewItem146.Group = ListViewGroup4
        ListViewItem147.Group = ListViewGroup4
        ListViewItem148.Group = ListViewGroup4
        ListViewItem149.Group = ListViewGroup4
        Me.ListView_07Tool.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem122, ListViewItem123, ListViewItem124, ListViewItem125, ListViewItem126, ListViewItem127, ListViewItem128, ListViewItem129, ListViewItem130, ListViewItem131, ListViewItem132, ListViewItem133, ListViewItem134, ListViewItem135, ListViewItem136, ListViewItem137, ListViewItem138, ListViewItem139, ListViewItem140, ListViewItem141, ListViewItem142, ListViewItem143, ListViewItem144, ListViewItem145, ListViewItem146, ListViewItem147, ListViewItem148, ListViewItem149})
        Me.ListView_07Tool.LargeImageList = Me.ImageList_07Tool
        Me.ListView_07Tool.Location = New System.Drawing.Point(0, 0)
        Me.ListView_07Tool.Name = "ListView_07Tool"
        Me.ListView_07Tool.Size = New System.Drawing.Size(421, 278)
        Me.ListView_07Tool.SmallImageList = Me.ImageList_07Tool
        Me.ListView_07Tool.TabIndex = 0
        Me.ListView_07Tool.UseCompatibleStateImageBehavior = False
        '
        'ImageList_07Tool
        '
        Me.ImageList_07Tool.ImageStream = CType(resources.GetObject("ImageList_07Tool.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList_07Tool.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList_07Tool.Images.SetKeyName(0, "0256-鐵鏟.gif")
        Me.ImageList_07Tool.Images.SetKeyName(1, "0257-鐵鎬.gif")
        Me.ImageList_07Tool.Images.SetKeyName(2, "0258-鐵斧.gif")
        Me.ImageList_07Tool.Images.SetKeyName(3, "0259-打火石.gif")
        Me.ImageList_07Tool.Images.SetKeyName(4, "0269-木鏟.gif")
        Me.ImageList_07Tool.Images.SetKeyName(5, "0270-木鎬.gif")
        Me.ImageList_07Tool.Images.SetKeyName(6, "0271-木斧.gif")
        Me.ImageList_07Tool.Images.SetKeyName(7, "0273-石鏟.png")
        Me.ImageList_07Tool.Images.SetKeyName(8, "0274-石鎬.png")
        Me.ImageList_07Tool.Images.SetKeyName(9, "0275-石斧.png")
        Me.ImageList_07Tool.Images.SetKeyName(10, "0277-鑽石鏟.png")
        Me.ImageList_07Tool.Images.SetKeyName(11, "0278-鑽石鎬.png")
        Me.ImageList_07Tool.Images.SetKeyName(12, "0279-鑽石斧.png")
        Me.ImageList_07Tool.Images.SetKeyName(13, "0284-金鏟.png")
        Me.ImageList_07Tool.Images.SetKeyName(14, "0285-黃金鎬.png")
        Me.ImageList_07Tool.Images.SetKeyName(15, "0286-金斧.png")
        Me.ImageList_07Tool.Images.SetKeyName(16, "0290-木鋤.png")
        Me.ImageList_07Tool.Images.SetKeyName(17, "0291-石鋤.png")
        Me.ImageList_07Tool.Images.SetKeyName(18, "0292-鐵鋤.png")
        Me.ImageList_07Tool.Images.SetKeyName(19, "0293-鑽石鋤.png")
        Me.ImageList_07Tool.Images.SetKeyName(20, "0294-金鋤.png")
        Me.ImageList_07Tool.Images.SetKeyName(21, "0345-指南針.png")
        Me.ImageList_07Tool.Images.SetKeyName(22, "0346-釣竿.png")
        Me.ImageList_07Tool.Images.SetKeyName(23, "0347-時鐘.png")
        Me.ImageList_07Tool.Images.SetKeyName(24, "0359-剪刀.png")
        Me.ImageList_07Tool.Images.SetKeyName(25, "0420-栓繩.png")
        Me.ImageList_07Tool.Images.SetKeyName(26, "0421-命名牌.png")
        Me.ImageList_07Tool.Images.SetKeyName(27, "0403-附魔書.png")
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.ListView_08Fighting)
        Me.TabPage8.ImageIndex = 7
        Me.TabPage8.Location = New System.Drawing.Point(4, 51)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(421, 278)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "戰鬥用類"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'ListView_08Fighting
        '
        Me.ListView_08Fighting.Dock = System.Windows.Forms.DockStyle.Fill
        ListViewGroup5.Header = "戰鬥用類"
        ListViewGroup5.Name = "ListViewGroup1"
        Me.ListView_08Fighting.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup5})
        ListViewItem150.Group = ListViewGroup5
        ListViewItem151.Group = ListViewGroup5
        ListViewItem152.Group = ListViewGroup5
        ListViewItem153.Group = ListViewGroup5
        ListViewItem154.Group = ListViewGroup5
        ListViewItem155.Group = ListViewGroup5
        ListViewItem156.Group = ListViewGroup5
        ListViewItem157.Group = ListViewGroup5
        ListViewItem158.Group = ListViewGroup5
        ListViewItem159.Group = ListViewGroup5
        ListViewItem160.Group = ListViewGroup5
        ListViewItem161.Group = ListViewGroup5
        ListViewItem162.Group = ListViewGroup5
        ListViewItem163.Group = ListViewGroup5
        ListViewItem164.Group = ListViewGroup5
        ListViewItem165.Group = ListViewGroup5
        ListViewItem166.Group = ListViewGroup5
        ListViewItem167.Group = ListViewGroup5
        ListViewItem168.Group = ListViewGroup5
        ListViewItem169.Group = ListViewGroup5
        ListViewItem170.Group = ListViewGroup5
        ListViewItem171.Group = ListViewGroup5
        ListViewItem172.Group = ListViewGroup5
        ListViewItem173.Group = ListViewGroup5
        ListViewItem174.Group = ListViewGroup5
        ListViewItem175.Group = ListViewGroup5
        ListViewItem176.Group = ListViewGroup5
        ListViewItem177.Group = ListViewGroup5
        ListViewItem178.Group = ListViewGroup5
        ListViewItem179.Group = ListViewGroup5
        ListViewItem180.Group = ListViewGroup5
        ListViewItem181.Group = ListViewGroup5
        ListViewItem182.Group = ListViewGroup5
        Me.ListView_08Fighting.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem150, ListViewItem151, ListViewItem152, ListViewItem153, ListViewItem154, ListViewItem155, ListViewItem156, ListViewItem157, ListViewItem158, ListViewItem159, ListViewItem160, ListViewItem161, ListViewItem162, ListViewItem163, ListViewItem164, ListViewItem165, ListViewItem166, ListViewItem167, ListViewItem168, ListViewItem169, ListViewItem170, ListViewItem171, ListViewItem172, ListViewItem173, ListViewItem174, ListViewItem175, ListViewItem176, ListViewItem177, ListViewItem178, ListViewItem179, ListViewItem180, ListViewItem181, ListViewItem182})
        Me.ListView_08Fighting.LargeImageList = Me.ImageList_08Fighting
        Me.ListView_08Fighting.Location = New System.Drawing.Point(0, 0)
        Me.ListView_08Fighting.Name = "ListView_08Fighting"
        Me.ListView_08Fighting.Size = New System.Drawing.Size(421, 278)
        Me.ListView_08Fighting.SmallImageList = Me.ImageList_08Fighting
        Me.ListView_08Fighting.TabIndex = 1
        Me.ListView_08Fighting.UseCompatibleStateImageBehavior = False
        '
        'ImageList_08Fighting
        '
        Me.ImageList_08Fighting.ImageStream = CType(resources.GetObject("ImageList_08Fighting.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList_08Fighting.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList_08Fighting.Images.SetKeyName(0, "0261-弓.gif")
        Me.ImageList_08Fighting.Images.SetKeyName(1, "0262-箭矢.gif")
        Me.ImageList_08Fighting.Images.SetKeyName(2, "0267-鐵劍.gif")
        Me.ImageList_08Fighting.Images.SetKeyName(3, "0268-木劍.gif")
        Me.ImageList_08Fighting.Images.SetKeyName(4, "0272-石劍.gif")
        Me.ImageList_08Fighting.Images.SetKeyName(5, "0276-鑽石劍.gif")
        Me.ImageList_08Fighting.Images.SetKeyName(6, "0283-金劍.gif")
        Me.ImageList_08Fighting.Images.SetKeyName(7, "0298-皮革帽子.png")
        Me.ImageList_08Fighting.Images.SetKeyName(8, "0299-皮革上衣.png")
        Me.ImageList_08Fighting.Images.SetKeyName(9, "0300-皮革褲子.png")
        Me.ImageList_08Fighting.Images.SetKeyName(10, "0301-皮革靴子.png")
        Me.ImageList_08Fighting.Images.SetKeyName(11, "0302-鎖鏈頭盔.png")
        Me.ImageList_08Fighting.Images.SetKeyName(12, "0303-鎖鏈胸甲.png")
        Me.ImageList_08Fighting.Images.SetKeyName(13, "0304-鎖鏈護腿.png")
        Me.ImageList_08Fighting.Images.SetKeyName(14, "0305-鎖鏈靴子.png")
        Me.ImageList_08Fighting.Images.SetKeyName(15, "0306-鐵製頭盔.png")
        Me.ImageList_08Fighting.Images.SetKeyName(16, "0307-鐵製胸甲.png")
        Me.ImageList_08Fighting.Images.SetKeyName(17, "0308-鐵製護腿.png")
        Me.ImageList_08Fighting.Images.SetKeyName(18, "0309-鐵製靴子.png")
        Me.ImageList_08Fighting.Images.SetKeyName(19, "0310-鑽石頭盔.png")
        Me.ImageList_08Fighting.Images.SetKeyName(20, "0311-鑽石胸甲.png")
        Me.ImageList_08Fighting.Images.SetKeyName(21, "0312-鑽石護腿.png")
        Me.ImageList_08Fighting.Images.SetKeyName(22, "0313-鑽石靴子.png")
        Me.ImageList_08Fighting.Images.SetKeyName(23, "0314-黃金頭盔.png")
        Me.ImageList_08Fighting.Images.SetKeyName(24, "0315-黃金胸甲.png")
        Me.ImageList_08Fighting.Images.SetKeyName(25, "0316-黃金護腿.png")
        Me.ImageList_08Fighting.Images.SetKeyName(26, "0317-黃金靴子.png")
        Me.ImageList_08Fighting.Images.SetKeyName(27, "0439-追跡之箭.png")
        Me.ImageList_08Fighting.Images.SetKeyName(28, "0440-藥水箭.png")
        Me.ImageList_08Fighting.Images.SetKeyName(29, "0442-盾牌.png")
        Me.ImageList_08Fighting.Images.SetKeyName(30, "0449-不死圖騰.png")
        Me.ImageList_08Fighting.Images.SetKeyName(31, "0403-附魔書.png")
        '
        'TabPage9
        '
        Me.TabPage9.ImageIndex = 8
        Me.TabPage9.Location = New System.Drawing.Point(4, 51)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(421, 278)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "釀造類"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.ListView_10Material)
        Me.TabPage10.ImageIndex = 9
        Me.TabPage10.Location = New System.Drawing.Point(4, 51)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(421, 278)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "材料類"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'ListView_10Material
        '
        Me.ListView_10Material.Dock = System.Windows.Forms.DockStyle.Fill
        ListViewGroup6.Header = "材料類"
        ListViewGroup6.Name = "ListViewGroup1"
        Me.ListView_10Material.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup6})
        ListViewItem183.Group = ListViewGroup6
        ListViewItem184.Group = ListViewGroup6
        ListViewItem185.Group = ListViewGroup6
        ListViewItem186.Group = ListViewGroup6
        ListViewItem187.Group = ListViewGroup6
        ListViewItem188.Group = ListViewGroup6
        ListViewItem189.Group = ListViewGroup6
        ListViewItem190.Group = ListViewGroup6
        ListViewItem191.Group = ListViewGroup6
        ListViewItem192.Group = ListViewGroup6
        ListViewItem193.Group = ListViewGroup6
        ListViewItem194.Group = ListViewGroup6
        ListViewItem195.Group = ListViewGroup6
        ListViewItem196.Group = ListViewGroup6
        ListViewItem197.Group = ListViewGroup6
        ListViewItem198.Group = ListViewGroup6
        ListViewItem199.Group = ListViewGroup6
        ListViewItem200.Group = ListViewGroup6
        ListViewItem201.Group = ListViewGroup6
        ListViewItem202.Group = ListViewGroup6
        ListViewItem203.Group = ListViewGroup6
        ListViewItem204.Group = ListViewGroup6
        ListViewItem205.Group = ListViewGroup6
        ListViewItem206.Group = ListViewGroup6
        ListViewItem207.Group = ListViewGroup6
        ListViewItem208.Group = ListViewGroup6
        ListViewItem209.Group = ListViewGroup6
        ListViewItem210.Group = ListViewGroup6
        ListViewItem211.Group = ListViewGroup6
        ListViewItem212.Group = ListViewGroup6
        ListViewItem213.Group = ListViewGroup6
        ListViewItem214.Group = ListViewGroup6
        ListViewItem215.Group = ListViewGroup6
        ListViewItem216.Group = ListViewGroup6
        ListViewItem217.Group = ListViewGroup6
        ListViewItem218.Group = ListViewGroup6
        ListViewItem219.Group = ListViewGroup6
        ListViewItem220.Group = ListViewGroup6
        ListViewItem221.Group = ListViewGroup6
        ListViewItem222.Group = ListViewGroup6
        ListViewItem223.Group = ListViewGroup6
        ListViewItem224.Group = ListViewGroup6
        ListViewItem225.Group = ListViewGroup6
        ListViewItem226.Group = ListViewGroup6
        ListViewItem227.Group = ListViewGroup6
        ListViewItem228.Group = ListViewGroup6
        ListViewItem229.Group = ListViewGroup6
        ListViewItem230.Group = ListViewGroup6
        ListViewItem231.Group = ListViewGroup6
        ListViewItem232.Group = ListViewGroup6
        ListViewItem233.Group = ListViewGroup6
        Me.ListView_10Material.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem183, ListViewItem184, ListViewItem185, ListViewItem186, ListViewItem187, ListViewItem188, ListViewItem189, ListViewItem190, ListViewItem191, ListViewItem192, ListViewItem193, ListViewItem194, ListViewItem195, ListViewItem196, ListViewItem197, ListViewItem198, ListViewItem199, ListViewItem200, ListViewItem201, ListViewItem202, ListViewItem203, ListViewItem204, ListViewItem205, ListViewItem206, ListViewItem207, ListViewItem208, ListViewItem209, ListViewItem210, ListViewItem211, ListViewItem212, ListViewItem213, ListViewItem214, ListViewItem215, ListViewItem216, ListViewItem217, ListViewItem218, ListViewItem219, ListViewItem220, ListViewItem221, ListViewItem222, ListViewItem223, ListViewItem224, ListViewItem225, ListViewItem226, ListViewItem227, ListViewItem228, ListViewItem229, ListViewItem230, ListViewItem231, ListViewItem232, ListViewItem233})
        Me.ListView_10Material.LargeImageList = Me.ImageList_10Material
        Me.ListView_10Material.Location = New System.Drawing.Point(0, 0)
        Me.ListView_10Material.Name = "ListView_10Material"
        Me.ListView_10Material.Size = New System.Drawing.Size(421, 278)
        Me.ListView_10Material.SmallImageList = Me.ImageList_10Material
        Me.ListView_10Material.TabIndex = 2
        Me.ListView_10Material.UseCompatibleStateImageBehavior = False
        '
        'ImageList_10Material
        '
        Me.ImageList_10Material.ImageStream = CType(resources.GetObject("ImageList_10Material.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList_10Material.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList_10Material.Images.SetKeyName(0, "0263-0-煤炭.png")
        Me.ImageList_10Material.Images.SetKeyName(1, "0263-1-木炭.png")
        Me.ImageList_10Material.Images.SetKeyName(2, "0264-鑽石.png")
        Me.ImageList_10Material.Images.SetKeyName(3, "0265-鐵錠.png")
        Me.ImageList_10Material.Images.SetKeyName(4, "0266-金錠.png")
        Me.ImageList_10Material.Images.SetKeyName(5, "0280-木棒.png")
        Me.ImageList_10Material.Images.SetKeyName(6, "0281-碗.png")
        Me.ImageList_10Material.Images.SetKeyName(7, "0287-線.png")
        Me.ImageList_10Material.Images.SetKeyName(8, "0288-羽毛.png")
        Me.ImageList_10Material.Images.SetKeyName(9, "0289-火藥.png")
        Me.ImageList_10Material.Images.SetKeyName(10, "0295-種子.png")
        Me.ImageList_10Material.Images.SetKeyName(11, "0296-小麥.png")
        Me.ImageList_10Material.Images.SetKeyName(12, "0318-燧石.png")
        Me.ImageList_10Material.Images.SetKeyName(13, "0334-皮革.png")
        Me.ImageList_10Material.Images.SetKeyName(14, "0336-紅磚頭.png")
        Me.ImageList_10Material.Images.SetKeyName(15, "0337-黏土.png")
        Me.ImageList_10Material.Images.SetKeyName(16, "0338-甘蔗.png")
        Me.ImageList_10Material.Images.SetKeyName(17, "0344-雞蛋.png")
        Me.ImageList_10Material.Images.SetKeyName(18, "0348-螢石粉.png")
        Me.ImageList_10Material.Images.SetKeyName(19, "0351-0-墨囊.png")
        Me.ImageList_10Material.Images.SetKeyName(20, "0351-1-玫瑰紅.png")
        Me.ImageList_10Material.Images.SetKeyName(21, "0351-2-仙人掌綠.png")
        Me.ImageList_10Material.Images.SetKeyName(22, "0351-3-可可豆.png")
        Me.ImageList_10Material.Images.SetKeyName(23, "0351-4-青金石.png")
        Me.ImageList_10Material.Images.SetKeyName(24, "0351-5-紫色染料.png")
        Me.ImageList_10Material.Images.SetKeyName(25, "0351-6-青色染料.png")
        Me.ImageList_10Material.Images.SetKeyName(26, "0351-7-淺灰色染料.png")
        Me.ImageList_10Material.Images.SetKeyName(27, "0351-8-灰色染料.png")
        Me.ImageList_10Material.Images.SetKeyName(28, "0351-9-粉紅色染料.png")
        Me.ImageList_10Material.Images.SetKeyName(29, "0351-10-淺綠染料.png")
        Me.ImageList_10Material.Images.SetKeyName(30, "0351-11-蒲公英黃.png")
        Me.ImageList_10Material.Images.SetKeyName(31, "0351-12-淺藍色染料.png")
        Me.ImageList_10Material.Images.SetKeyName(32, "0351-13-洋紅色染料.png")
        Me.ImageList_10Material.Images.SetKeyName(33, "0351-14-橘色染料.png")
        Me.ImageList_10Material.Images.SetKeyName(34, "0351-15-骨粉.png")
        Me.ImageList_10Material.Images.SetKeyName(35, "0353-糖.png")
        Me.ImageList_10Material.Images.SetKeyName(36, "0361-南瓜種子.png")
        Me.ImageList_10Material.Images.SetKeyName(37, "0362-西瓜種子.png")
        Me.ImageList_10Material.Images.SetKeyName(38, "0369-烈焰桿.png")
        Me.ImageList_10Material.Images.SetKeyName(39, "0371-金粒.png")
        Me.ImageList_10Material.Images.SetKeyName(40, "0372-地域疙瘩.png")
        Me.ImageList_10Material.Images.SetKeyName(41, "0388-綠寶石.png")
        Me.ImageList_10Material.Images.SetKeyName(42, "0399-地獄之星.png")
        Me.ImageList_10Material.Images.SetKeyName(43, "0405-地獄磚.png")
        Me.ImageList_10Material.Images.SetKeyName(44, "0406-地獄石英.png")
        Me.ImageList_10Material.Images.SetKeyName(45, "0409-海磷碎片.png")
        Me.ImageList_10Material.Images.SetKeyName(46, "0410-海磷晶體.png")
        Me.ImageList_10Material.Images.SetKeyName(47, "0415-兔子皮.png")
        Me.ImageList_10Material.Images.SetKeyName(48, "0432-歌萊果.png")
        Me.ImageList_10Material.Images.SetKeyName(49, "0433-爆開的歌萊果.png")
        Me.ImageList_10Material.Images.SetKeyName(50, "0435-甜菜種子.png")
        '
        'ImageList_Menu
        '
        Me.ImageList_Menu.ImageStream = CType(resources.GetObject("ImageList_Menu.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList_Menu.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList_Menu.Images.SetKeyName(0, "0045-紅磚.gif")
        Me.ImageList_Menu.Images.SetKeyName(1, "0175-5-牡丹花.gif")
        Me.ImageList_Menu.Images.SetKeyName(2, "0331-紅石.gif")
        Me.ImageList_Menu.Images.SetKeyName(3, "0027-動力鐵軌.gif")
        Me.ImageList_Menu.Images.SetKeyName(4, "0327-岩漿桶.gif")
        Me.ImageList_Menu.Images.SetKeyName(5, "0260-蘋果.gif")
        Me.ImageList_Menu.Images.SetKeyName(6, "258-鐵斧.gif")
        Me.ImageList_Menu.Images.SetKeyName(7, "0283-金劍.gif")
        Me.ImageList_Menu.Images.SetKeyName(8, "373-水瓶.gif")
        Me.ImageList_Menu.Images.SetKeyName(9, "0280-木棒.gif")
        '
        'GroupBox_ID
        '
        Me.GroupBox_ID.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_ID.Controls.Add(Me.RadioButton_NumberID)
        Me.GroupBox_ID.Controls.Add(Me.RadioButton_EnglishID)
        Me.GroupBox_ID.Location = New System.Drawing.Point(189, 351)
        Me.GroupBox_ID.Name = "GroupBox_ID"
        Me.GroupBox_ID.Size = New System.Drawing.Size(252, 70)
        Me.GroupBox_ID.TabIndex = 3
        Me.GroupBox_ID.TabStop = False
        Me.GroupBox_ID.Text = "選擇使用ID種類"
        '
        'RadioButton_NumberID
        '
        Me.RadioButton_NumberID.AutoSize = True
        Me.RadioButton_NumberID.Location = New System.Drawing.Point(21, 43)
        Me.RadioButton_NumberID.Name = "RadioButton_NumberID"
        Me.RadioButton_NumberID.Size = New System.Drawing.Size(215, 16)
        Me.RadioButton_NumberID.TabIndex = 1
        Me.RadioButton_NumberID.Text = "數字ID - 使用於 NBT Tag 內的道具ID"
        Me.RadioButton_NumberID.UseVisualStyleBackColor = True
        '
        'RadioButton_EnglishID
        '
        Me.RadioButton_EnglishID.AutoSize = True
        Me.RadioButton_EnglishID.Checked = True
        Me.RadioButton_EnglishID.Location = New System.Drawing.Point(21, 21)
        Me.RadioButton_EnglishID.Name = "RadioButton_EnglishID"
        Me.RadioButton_EnglishID.Size = New System.Drawing.Size(213, 16)
        Me.RadioButton_EnglishID.TabIndex = 0
        Me.RadioButton_EnglishID.TabStop = True
        Me.RadioButton_EnglishID.Text = "英文ID - 使用於給予道具、放置方塊"
        Me.RadioButton_EnglishID.UseVisualStyleBackColor = True
        '
        'Group_Durability
        '
        Me.Group_Durability.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Durability.BackColor = System.Drawing.SystemColors.Control
        Me.Group_Durability.Controls.Add(Me.NumericUpDown_Durability)
        Me.Group_Durability.Controls.Add(Me.Label_MaxDurability)
        Me.Group_Durability.Controls.Add(Me.TrackBar_Durability)
        Me.Group_Durability.Location = New System.Drawing.Point(12, 351)
        Me.Group_Durability.Name = "Group_Durability"
        Me.Group_Durability.Size = New System.Drawing.Size(171, 70)
        Me.Group_Durability.TabIndex = 5
        Me.Group_Durability.TabStop = False
        Me.Group_Durability.Text = "耐久度設定 ( Durability )"
        '
        'NumericUpDown_Durability
        '
        Me.NumericUpDown_Durability.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_Durability.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NumericUpDown_Durability.Location = New System.Drawing.Point(104, 18)
        Me.NumericUpDown_Durability.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown_Durability.Name = "NumericUpDown_Durability"
        Me.NumericUpDown_Durability.Size = New System.Drawing.Size(61, 27)
        Me.NumericUpDown_Durability.TabIndex = 2
        Me.NumericUpDown_Durability.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_Durability.Value = New Decimal(New Integer() {9999, 0, 0, 0})
        '
        'Label_MaxDurability
        '
        Me.Label_MaxDurability.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_MaxDurability.AutoSize = True
        Me.Label_MaxDurability.Location = New System.Drawing.Point(124, 47)
        Me.Label_MaxDurability.Name = "Label_MaxDurability"
        Me.Label_MaxDurability.Size = New System.Drawing.Size(41, 12)
        Me.Label_MaxDurability.TabIndex = 1
        Me.Label_MaxDurability.Text = "／9999"
        Me.Label_MaxDurability.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar_Durability
        '
        Me.TrackBar_Durability.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TrackBar_Durability.Location = New System.Drawing.Point(7, 19)
        Me.TrackBar_Durability.Maximum = 9999
        Me.TrackBar_Durability.Name = "TrackBar_Durability"
        Me.TrackBar_Durability.Size = New System.Drawing.Size(91, 45)
        Me.TrackBar_Durability.TabIndex = 0
        Me.TrackBar_Durability.Value = 9999
        '
        'ImageList_01Blocks
        '
        Me.ImageList_01Blocks.ImageStream = CType(resources.GetObject("ImageList_01Blocks.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList_01Blocks.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList_01Blocks.Images.SetKeyName(0, "0001-0-石頭.png")
        Me.ImageList_01Blocks.Images.SetKeyName(1, "0001-1-花崗岩.png")
        Me.ImageList_01Blocks.Images.SetKeyName(2, "0001-2-平滑花崗岩.png")
        Me.ImageList_01Blocks.Images.SetKeyName(3, "0001-3-閃長岩.png")
        Me.ImageList_01Blocks.Images.SetKeyName(4, "0001-4-平滑閃長岩.png")
        Me.ImageList_01Blocks.Images.SetKeyName(5, "0001-5-安山岩.png")
        Me.ImageList_01Blocks.Images.SetKeyName(6, "0001-6-平滑安山岩.png")
        Me.ImageList_01Blocks.Images.SetKeyName(7, "0002-草地.png")
        Me.ImageList_01Blocks.Images.SetKeyName(8, "0003-0-泥土.png")
        Me.ImageList_01Blocks.Images.SetKeyName(9, "0003-1-粗泥.png")
        Me.ImageList_01Blocks.Images.SetKeyName(10, "0003-2-灰壤.png")
        Me.ImageList_01Blocks.Images.SetKeyName(11, "0004-鵝卵石.png")
        Me.ImageList_01Blocks.Images.SetKeyName(12, "0005-0-橡木材.png")
        '
        'ListView_01Blocks
        '
        Me.ListView_01Blocks.Dock = System.Windows.Forms.DockStyle.Fill
        ListViewGroup1.Header = "建材類"
        ListViewGroup1.Name = "ListViewGroup1"
        Me.ListView_01Blocks.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup1})
        ListViewItem1.Group = ListViewGroup1
        ListViewItem234.Group = ListViewGroup1
        ListViewItem235.Group = ListViewGroup1
        ListViewItem236.Group = ListViewGroup1
        ListViewItem237.Group = ListViewGroup1
        ListViewItem238.Group = ListViewGroup1
        ListViewItem239.Group = ListViewGroup1
        ListViewItem240.Group = ListViewGroup1
        ListViewItem241.Group = ListViewGroup1
        ListViewItem242.Group = ListViewGroup1
        ListViewItem243.Group = ListViewGroup1
        ListViewItem244.Group = ListViewGroup1
        ListViewItem245.Group = ListViewGroup1
        Me.ListView_01Blocks.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem234, ListViewItem235, ListViewItem236, ListViewItem237, ListViewItem238, ListViewItem239, ListViewItem240, ListViewItem241, ListViewItem242, ListViewItem243, ListViewItem244, ListViewItem245})
        Me.ListView_01Blocks.LargeImageList = Me.ImageList_01Blocks
        Me.ListView_01Blocks.Location = New System.Drawing.Point(3, 3)
        Me.ListView_01Blocks.Name = "ListView_01Blocks"
        Me.ListView_01Blocks.Size = New System.Drawing.Size(415, 272)
        Me.ListView_01Blocks.SmallImageList = Me.ImageList_01Blocks
        Me.ListView_01Blocks.TabIndex = 2
        Me.ListView_01Blocks.UseCompatibleStateImageBehavior = False
        '
        'Dialog_ItemSelect
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(453, 494)
        Me.Controls.Add(Me.Group_Durability)
        Me.Controls.Add(Me.GroupBox_ID)
        Me.Controls.Add(Me.TabControl_Item)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog_ItemSelect"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "選擇物品"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TabControl_Item.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox_ID.ResumeLayout(False)
        Me.GroupBox_ID.PerformLayout()
        Me.Group_Durability.ResumeLayout(False)
        Me.Group_Durability.PerformLayout()
        CType(Me.NumericUpDown_Durability, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Durability, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_ItemName As System.Windows.Forms.Label
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Label_ItemID As System.Windows.Forms.Label
    Friend WithEvents TabControl_Item As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents ListView_04Vehicle As System.Windows.Forms.ListView
    Friend WithEvents ImageList_04Vehicle As System.Windows.Forms.ImageList
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents ListView_06Food As System.Windows.Forms.ListView
    Friend WithEvents ImageList_06Food As System.Windows.Forms.ImageList
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents ListView_07Tool As System.Windows.Forms.ListView
    Friend WithEvents ImageList_07Tool As System.Windows.Forms.ImageList
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents ListView_08Fighting As System.Windows.Forms.ListView
    Friend WithEvents ImageList_08Fighting As System.Windows.Forms.ImageList
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents ListView_10Material As System.Windows.Forms.ListView
    Friend WithEvents ImageList_10Material As System.Windows.Forms.ImageList
    Friend WithEvents ImageList_Menu As System.Windows.Forms.ImageList
    Friend WithEvents GroupBox_ID As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton_NumberID As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_EnglishID As System.Windows.Forms.RadioButton
    Friend WithEvents Group_Durability As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown_Durability As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_MaxDurability As System.Windows.Forms.Label
    Friend WithEvents TrackBar_Durability As System.Windows.Forms.TrackBar
    Friend WithEvents ImageList_01Blocks As System.Windows.Forms.ImageList
End Class
