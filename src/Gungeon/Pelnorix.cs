/*
 * Console command giving the player a fixed loadout locked to the tear jerker, plus a detour on
 * chest content generation that sometimes swaps guns for items. Init strips the inventory, grants
 * the items, forces gun slot 0 on every gun change and installs the hook; ChestFix then runs after
 * each chest's original DetermineContents.
 */
using System;
using MonoMod.RuntimeDetour;
using UnityEngine;

namespace Gungeon
{
    class Pelnorix
    {
        static string[] startingItems = new string[]
        {
            "tear_jerker",
            "directional_pad",
            "bloody_eye",
            "bomb"
        };

        static Hook chestHook;
        static PlayerController hookedPlayer;

        public static void Init(string[] args)
        {
            var player = GameManager.Instance.PrimaryPlayer;

            if (player == null)
            {
                ETGModConsole.Log("<color=#FF0000FF>Please select a character and enter the gungeon.</color>");
                return;
            }
            
            player.RemoveAllPassiveItems();

            foreach (var id in player.startingPassiveItemIds)
                player.RemovePassiveItem(id);

            player.inventory.DestroyAllGuns();
            player.activeItems.Clear();

            foreach (var item in startingItems)
            {
                var pickup = Game.Items[item];
                if (item.Equals("tear_jerker"))
                {
                    var gun = pickup as Gun;
                    pickup.CanBeDropped = false;
                    gun.InfiniteAmmo = true;
                }

                LootEngine.TryGivePrefabToPlayer(pickup.gameObject, Game.PrimaryPlayer, false);
            }
            // Any gun change snaps back to slot 0, keeping the first granted gun equipped.
            player.inventory.OnGunChanged += delegate (Gun previous, Gun current, Gun previousSecondary, Gun currentSecondary, bool newGun)
            {
                player.ChangeToGunSlot(0);
            };
            player.ChangeToGunSlot(0);
            // MonoMod passes the original method first, then the instance, then its arguments;
            // hookedPlayer records whose chests to alter.
            chestHook = new Hook(typeof(Chest).GetMethod("DetermineContents", System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic), typeof(Pelnorix).GetMethod("ChestFix"));
            hookedPlayer = player;
        }

        public static void ChestFix(Action<Chest, PlayerController, int> orig, Chest self, PlayerController player, int tier = 0)
        {
            orig(self, player, tier);
            // A chest opened for another player disposes the hook, so no later chest is altered
            // either.
            if (player != hookedPlayer)
            {
                chestHook.Dispose();
                return;
            }

            if (UnityEngine.Random.value >= 0.5f)
            {
                self.lootTable.lootTable = GameManager.Instance.RewardManager.ItemsLootTable;
                int i = 0;
                // Half the time, guns are replaced from the items table. Each new item is
                // appended, so index 0 moves on: [gun, gun, item] takes two passes, and there are
                // at most three.
                while (self.contents[0] is Gun && !self.IsRainbowChest && i < 3)
                {
                    self.contents.Remove(self.contents[0]);
                    self.contents.Add(self.lootTable.GetSingleItemForPlayer(player, tier));
                    ETGModConsole.Log("replacing gun for: " + self.name);
                    i++;
                }
            }
        }
    }
}
