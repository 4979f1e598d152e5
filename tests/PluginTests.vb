<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The plug-in's jobs as the host opens it: matching, writing quantities, recording and restoring.
''' </summary>
Public Class PluginTests
    Inherits FormTest

    <Fact>
    Public Sub OpensTitledWithPluginName()
        Dim form As frmPlugin = Open()
        Assert.Equal(New Plugin().Name, form.Text)
    End Sub

    <Fact>
    Public Sub OpeningMatchesCombosByNameAndByRecordedMatch()
        ' The first record pairs a Compare key with a different item than name matching would
        ' pick, and wins; the second names an absent item, so that combo falls back to its name
        ' match.
        IO.File.WriteAllText(PluginSettingFile, "<dstPluginSetting>" &
            "<PluginSetting><Compare>人件費.とび工</Compare><ItemName>特殊作業員</ItemName></PluginSetting>" &
            "<PluginSetting><Compare>材料費.生コンクリート</Compare><ItemName>無い品目</ItemName></PluginSetting>" &
            "</dstPluginSetting>")
        Dim form As frmPlugin = Open()
        Assert.Equal("特殊作業員", form.cmbTobi.Text)
        Assert.Equal("生コンクリート", form.cmbSoftConcrete.Text)
        Assert.Equal("土木一般世話役", form.cmbSewayaku.Text)
        ' The two crane rows share one name, so the combos list it once.
        Assert.Equal(LineItemNames.Length - 1, DirectCast(form.cmbCrawlerCrane, ComboBox).Items.Count)
    End Sub

    <Fact>
    Public Sub ReachingTheLastStepWritesTheQuantities()
        Dim form As frmPlugin = Open()
        ' Three clicks reach the calculation step; the fourth moves to the last step, which is
        ' what writes the quantities.
        ClickNext(form, 3)
        form.cmbLength.SelectedIndex = 2
        TypeInto(form.numD, "1500")
        ClickNext(form, 1)
        ' Method A, band 20, D = 1500: γ = 1, d1 = 1.27, δ = 0.8.
        Assert.Equal(1.27D, Math.Round(Suryo(form, "土木一般世話役"), 4))
        Assert.Equal(2.54D, Suryo(form, "とび工"))
        Assert.Equal(1.9177D, Suryo(form, "油圧式鋼管圧入引抜機損料"))
        Assert.Equal(1.10744D, Suryo(form, "バックホウ運転"))
        ' The first grid cell's tooltip carries the SekoItem name.
        Assert.Equal("場所打ち杭", form.grdSekoLineItem.Rows(0).Cells(0).ToolTipText)
        ' The host's SekoLineItem keeps its starting 5; only the edit copy changed.
        Assert.Equal(5D, form.SekoLineItem.Rows(0)("Suryo"))
    End Sub

    <Fact>
    Public Sub OkRecordsTheMatchesAndInputsAndOpeningAgainRestoresThem()
        Dim settingValue As DataTable = NewSettingValue()
        Dim form As frmPlugin = Open(settingValue)
        ' Setting Text selects the matching item, as picking it would.
        form.cmbTobi.Text = "普通作業員"
        ClickNext(form, 3)
        form.cmbConstructionMethod.SelectedIndex = 1
        form.cmbLength.SelectedIndex = 3
        TypeInto(form.numD, "1200")
        TypeInto(form.numL, "30")
        ClickNext(form, 1)
        form.btnOK.PerformClick()
        form.Close()
        ' The select at the end shows numD among these rows, keyed by plugin name and SekoItemID.
        Assert.Equal(4, settingValue.Rows.Count)

        form = Open(settingValue)
        Assert.Equal("普通作業員", form.cmbTobi.Text)
        ' Method index 1 has value B, and length index 3 has value 30.
        Assert.Equal("B", form.cmbConstructionMethod.SelectedValue)
        Assert.Equal(30, form.cmbLength.SelectedValue)
        Assert.Equal(1200D, form.numD.Value)
        Assert.Equal(30D, form.numL.Value)

        ' A second OK updates the recorded values rather than adding rows.
        ClickNext(form, 3)
        ' The reopened form starts at step 0 again, so three clicks reach the calculation step
        ' before numD is retyped.
        TypeInto(form.numD, "1300")
        ClickNext(form, 1)
        form.btnOK.PerformClick()
        Assert.Equal(4, settingValue.Rows.Count)
        ' Exactly one row holds the new numD value, so the earlier row was updated in place.
        Assert.Equal(1, settingValue.Select("ItemName = 'numD' AND Value = '1300' AND PluginName = 'ReverseCirculation' AND SekoItemID = 1").Length)
    End Sub

    <Fact>
    Public Sub UnmatchedItemsKeepTheirQuantityAndTheCraneRowsGetTheirOwn()
        ' Without the とび工 name cmbTobi has nothing to match, and the appended empty name adds a
        ' row no combo matches; both kinds of row keep 5.
        Dim names() As String = LineItemNames.Where(Function(name) name <> "とび工").Append("").ToArray
        Dim form As frmPlugin = Open(names:=names)
        Assert.Equal(-1, form.cmbTobi.SelectedIndex)
        ClickNext(form, 3)
        TypeInto(form.numD, "1500")
        ClickNext(form, 1)
        Assert.Equal(5D, Suryo(form, "諸雑費"))
        Assert.Equal(5D, Suryo(form, ""))
        ' ε1 = 0.99 for the first crane row, ε2 = 0.68 (method A, D ≥ 1400) for the second.
        Assert.Equal(0.5841D, Suryo(form, "クローラクレーン運転", 0))
        ' Both expectations share a factor of 0.59: 0.59 × 0.99 = 0.5841 and 0.59 × 0.68 = 0.4012.
        Assert.Equal(0.4012D, Suryo(form, "クローラクレーン運転", 1))
    End Sub

    <Fact>
    Public Sub TheConcreteItemGetsQTimesSekisanSuryo()
        Dim form As frmPlugin = Open()
        ' Set after opening but before the last step, which reads it when writing.
        form.SekisanSuryo = 2
        ClickNext(form, 3)
        TypeInto(form.numD, "1500")
        TypeInto(form.numL, "25")
        ' The per-pile Q of about 49.48 times SekisanSuryo 2 gives 98.96.
        ClickNext(form, 1)
        ' Q = π / 4 × 1.5² × 25 × (1 + 0.12) ≈ 49.48 a pile.
        Assert.Equal(98.96D, Math.Round(Suryo(form, "生コンクリート"), 2))
    End Sub

End Class
