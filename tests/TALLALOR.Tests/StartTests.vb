' ジョブ1 起動：README の起動と同じ順（パス・版・frmMain の作成と Load）
Public Class StartTests

    <Fact>
    Public Sub StartShowsUntitledProjectOnPanel0AndRefusesLicenceOnce()
        Run(Sub()
                Assert.Equal("4.0.2", SysVer.SYSTEM_VER)
                Assert.Equal(51002.0F, SysVer.SYS_VER_NUM)
                Assert.True(Main.Visible)
                Assert.EndsWith("無題", StartTitle)
                ' A negative SP_MODE together with exactly one licence-check message below shows
                ' that start-up ran the check once and did not grant a licence.
                Assert.True(SP_MODE < 0)
                Assert.Single(StartMessages.Where(Function(m) m.StartsWith("ライセンスチェック:")))
            End Sub)
    End Sub

End Class
