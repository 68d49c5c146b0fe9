/*
 * Mod entry point: Start fills Eden's item lists, which Eden's command reads, then registers the
 * thelost, eden and pelnorix console command groups.
 */
using System;

namespace Gungeon
{
    public class PelnorixMod : ETGModule
    {
        public static Action<PlayerController> clearAction;

        string[] starterGuns = new string[]
        {
            "rusty_sidearm",
            "budget_revolver",
            "robots_right_hand",
            "blasphemy",
            "marine_sidearm",
            "rogue_special",
            "dart_gun"
        };

        public override void Start()
        {
            Eden.BuildItemLists();
            // Typing a group name in the console runs the matching Init with its arguments.
            ETGModConsole.Commands.AddGroup("thelost", TheLost.Init);
            ETGModConsole.Commands.AddGroup("eden", Eden.Init);
            ETGModConsole.Commands.AddGroup("pelnorix", Pelnorix.Init);
        }


        public override void Exit()
        {

        }

        public override void Init()
        {

        }
    }
}
