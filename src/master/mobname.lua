-- Mob名称一覧

MobName = { }

function InitMobname()

MobName[1002]=[[ポリン]]
MobName[1007]=[[ファブル]]
MobName[1031]=[[ポポリン]]
MobName[1049]=[[ピッキ]]
MobName[1063]=[[ルナティック]]
MobName[1113]=[[ドロップス]]

end
