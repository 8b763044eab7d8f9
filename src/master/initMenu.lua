function	InitMenu()
CMD_TABLE_NAME[1] = "NoName."
CMD_TABLE[1][1] = { func = CmdShift , param = 0 }
CMD_TABLE[1][2] = { func = CmdPriority , param = -1 }
CMD_TABLE[1][3] = { func = CmdSkillRate , param = -1 }
CMD_TABLE[1][4] = { func = CmdDance , param = 0 }
CMD_TABLE[1][5] = { func = CmdMenu , param = 3 }
CMD_TABLE[1][6] = { func = CmdSkillLevel , param = 0 }
CMD_TABLE[1][7] = { func = CmdIgnore , param = 0 }
CMD_TABLE[1][8] = { func = CmdPriority , param = 1 }
CMD_TABLE[1][9] = { func = CmdSkillRate , param = 1 }

CMD_TABLE_NAME[2] = "NoName."
CMD_TABLE[2][1] = { func = CmdShift , param = 0 }
CMD_TABLE[2][2] = { func = CmdPriority , param = -1 }
CMD_TABLE[2][3] = { func = CmdSkillRate , param = -1 }
CMD_TABLE[2][4] = { func = CmdDance , param = 0 }
CMD_TABLE[2][5] = { func = CmdMenu , param = 3 }
CMD_TABLE[2][6] = { func = CmdSkillLevel , param = 0 }
CMD_TABLE[2][7] = { func = CmdIgnore , param = 0 }
CMD_TABLE[2][8] = { func = CmdPriority , param = 1 }
CMD_TABLE[2][9] = { func = CmdSkillRate , param = 1 }

CMD_Menu_TOP = 3
CMD_TABLE_NAME[3] = "CommandMain."
CMD_TABLE[3][1] = { func = CmdAttack , param = 0 }
CMD_TABLE[3][2] = { func = CmdPlant , param = 0 }
CMD_TABLE[3][3] = { func = CmdHold , param = 0 }
CMD_TABLE[3][4] = { func = CmdMenu , param = 4 }
CMD_TABLE[3][5] = { func = CmdMenu , param = 1 }
CMD_TABLE[3][6] = { func = CmdMenu , param = 2 }
CMD_TABLE[3][7] = { func = CmdMenu , param = 0 }
CMD_TABLE[3][8] = { func = CmdFull , param = 0 }
CMD_TABLE[3][9] = { func = CmdArea , param = 0 }

CMD_Menu_BOTTOM = 4
CMD_TABLE_NAME[4] = "LearningMode."

CMD_TABLE[4][1] = { func = CmdActive , param = 0 }
CMD_TABLE[4][2] = { func = CmdRange , param = 0 }
CMD_TABLE[4][3] = { func = CmdFriend , param = 0 }
CMD_TABLE[4][4] = { func = CmdMenu , param = 4 }
CMD_TABLE[4][5] = { func = CmdMenu , param = 1 }
CMD_TABLE[4][6] = { func = CmdMenu , param = 2 }
CMD_TABLE[4][7] = { func = CmdCast , param = 0 }
CMD_TABLE[4][8] = { func = CmdAttack , param = 0 }
CMD_TABLE[4][9] = { func = CmdCheckID , param = 0 }

CMD_TABLE_NAME[0] = "NoName."
CMD_TABLE[0][1] = { func = CmdAttack , param = 0 }
CMD_TABLE[0][2] = { func = CmdAttack , param = 0 }
CMD_TABLE[0][3] = { func = CmdAttack , param = 0 }
CMD_TABLE[0][4] = { func = CmdAttack , param = 0 }
CMD_TABLE[0][5] = { func = CmdAttack , param = 0 }
CMD_TABLE[0][6] = { func = CmdAttack , param = 0 }
CMD_TABLE[0][7] = { func = CmdAttack , param = 0 }
CMD_TABLE[0][8] = { func = CmdAttack , param = 0 }
CMD_TABLE[0][9] = { func = CmdAttack , param = 0 }

end
