''' <summary>One test for each job of the program, through the running window.</summary>
Public Class JobTests
    Inherits AITest

    <Fact>
    Sub Job01_StartUp()
        Dim w = Start()
        Assert.Equal("Mode_Normal", File.ReadAllText(Path.Combine(AI, "..", "message.txt")))
        For Each f In {"mer_option.ini", "ai_option.ini", "ai_option_1.ini", "ai_option_16.ini", "ai_option_48.ini",
                       "ai_option_52.ini", "lib/mobname.lua", "chatdata.txt", "cmdtable.txt", "initMenu.lua"}
            Assert.True(File.Exists(Path.Combine(AI, f)), f)
        Next
        Dim opt = Ini("AlviVel.ini")
        Assert.Equal(10, opt.GetInt("VER_INIT"))
        Assert.Equal("405", opt.GetString("MSG_NORMAL_1"))
        Assert.Equal("Command Shift", w.Label1.Text)
        Assert.Equal("優先度-1", w.Label2.Text)
        Assert.Equal("対象を攻撃", w.Label101.Text)
    End Sub
End Class
