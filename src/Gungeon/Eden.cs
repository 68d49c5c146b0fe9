/*
 * Console command that rerolls the primary player's run: it strips every item, rolls health, armor
 * and combat stats, then hands out a starter gun, an optional secondary, a passive and usually an
 * active. Init reads the actives list that BuildItemLists fills from the item table, so
 * BuildItemLists must run first; the module's Start does that. Each rolled value is echoed to the
 * mod console through the LogStat overloads, tinted with a colour tag.
 */
using System.Collections.Generic;
using System;
using UnityEngine;

namespace Gungeon
{
    class Eden
    {
        /// <summary>
        /// Item IDs split by pickup type; null until BuildItemLists runs.
        /// </summary>
        static List<string> guns;
        static List<string> passives;
        static List<string> actives;

        /// <summary>
        /// Rich-text colour openers that LogStat closes with &lt;/color&gt;: buffColor for rolls
        /// the code counts as gains, nerfColor for losses, baseColor for items and zero armor.
        /// </summary>
        private static string buffColor = "<color=#55ff55ff>";
        private static string nerfColor = "<color=#ff5555ff>";
        private static string baseColor = "<color=#5555ffff>";
        static PickupObject.ItemQuality[] allQualities = new PickupObject.ItemQuality[]
        {
            PickupObject.ItemQuality.S,
            PickupObject.ItemQuality.A,
            PickupObject.ItemQuality.B,
            PickupObject.ItemQuality.C,
            PickupObject.ItemQuality.D
        };

        private static string[] starterGuns = new string[]
        {
            "rusty_sidearm",
            "budget_revolver",
            "robots_right_hand",
            "blasphemy",
            "marine_sidearm",
            "rogue_special",
            "dart_gun"
        };

        public static void Init(string[] args)
        {
            var player = Game.PrimaryPlayer;

            if (player == null)
                return;

            // Empties the inventory first (passives, starting passive IDs, guns, actives) so only
            // the new loadout remains.
            player.RemoveAllPassiveItems();

            foreach (var id in player.startingPassiveItemIds)
                player.RemovePassiveItem(id);

            player.inventory.DestroyAllGuns();
            player.activeItems.Clear();


            int maxHealth = 3;
            // Integer Random.Range excludes its upper bound, so health is 1 to 3, and the armor
            // bound shrinks as health grows: health 1 gives 0 to 3, bumped to 1 to 4; health 3
            // gives 0 or 1.
            int health = UnityEngine.Random.Range(1, maxHealth + 1);
            int armor = UnityEngine.Random.Range(0, maxHealth - health + 2);
            if (health <= 1) armor++;

            // Robot gets armor only: a first roll of 1 to 6, then a top-up that shrinks as it
            // rises (6 adds 0 or 1, 1 adds 0 to 6), so 1 to 7, with 1 bumped to 2.
            if (player.characterIdentity == PlayableCharacters.Robot)
            {
                health = 0;
                armor = UnityEngine.Random.Range(1, maxHealth * 2 + 1);
                armor += UnityEngine.Random.Range(0, maxHealth * 2 - armor + 2);
                if (armor <= 1) armor++;
            }

            player.healthHaver.SetHealthMaximum(health);
            player.stats.SetBaseStatValue(PlayerStats.StatType.Health, health, player);
            player.healthHaver.Armor = armor;

            // With neither hearts nor armor the player is killed and only health and armor are
            // logged; no stats or items follow.
            if (player.healthHaver.GetCurrentHealth() == 0 && player.healthHaver.Armor == 0)
            {
                player.healthHaver.Die(Vector2.zero);
                LogStat("Health", health, (health >= maxHealth) ? buffColor : nerfColor, false);
                LogStat("Armor", armor, (armor > 0) ? buffColor : baseColor, false);
            }
            else
            {
                // Float Random.Range includes both ends. Movement is stored times 7, while the log
                // shows the raw multiplier.
                float damage = UnityEngine.Random.Range(0.8f, 1.2f);
                float movement = UnityEngine.Random.Range(0.8f, 1.2f);

                float spread = UnityEngine.Random.Range(0.5f, 1.5f);
                float reload = UnityEngine.Random.Range(0.5f, 1.5f);
                float fireRate = UnityEngine.Random.Range(0.8f, 1.5f);

                int curse = UnityEngine.Random.Range(0, 3);
                int coolness = UnityEngine.Random.Range(0, 3);

                // Offset of -1, 0 or 1, stored as extra blanks per floor, added to the current
                // count and logged as 2 + offset, so -1 shows 1.
                int blanks = UnityEngine.Random.Range(-1, 2);

                player.stats.SetBaseStatValue(PlayerStats.StatType.Damage, damage, player);
                player.stats.SetBaseStatValue(PlayerStats.StatType.MovementSpeed, movement * 7, player);
                player.stats.SetBaseStatValue(PlayerStats.StatType.Accuracy, spread, player);
                player.stats.SetBaseStatValue(PlayerStats.StatType.ReloadSpeed, reload, player);
                player.stats.SetBaseStatValue(PlayerStats.StatType.RateOfFire, fireRate, player);
                player.stats.SetBaseStatValue(PlayerStats.StatType.Curse, curse, player);
                player.stats.SetBaseStatValue(PlayerStats.StatType.Coolness, coolness, player);
                player.stats.SetBaseStatValue(PlayerStats.StatType.AdditionalBlanksPerFloor, blanks, player);
                player.Blanks += blanks;

                ETGModConsole.Log("");
                ETGModConsole.Log("<color=#ffffffff>---Stats Randomized---</color>");
                LogStat("Health", health, (health >= maxHealth) ? buffColor : nerfColor, false);
                LogStat("Armor", armor, (armor > 0) ? buffColor : baseColor, false);
                LogStat("Blanks", 2 + blanks, (blanks >= 0) ? buffColor : nerfColor, false);
                // The int cast truncates: damage 1.157 prints 115%. Spread and rate of fire get
                // the buff tag below 1; damage, movement and reload above 1.
                LogStat("Damage", damage * 100f, (damage > 1) ? buffColor : nerfColor, true);
                LogStat("Movement Speed", movement * 100f, (movement > 1) ? buffColor : nerfColor, true);
                LogStat("Spread", spread * 100f, (spread < 1) ? buffColor : nerfColor, true);
                LogStat("Reload Speed", reload * 100f, (reload > 1) ? buffColor : nerfColor, true);
                LogStat("Rate of Fire", fireRate * 100f, (fireRate < 1) ? buffColor : nerfColor, true);
                LogStat("Curse", curse, nerfColor, false);
                LogStat("Coolness", coolness, buffColor, false);

                // One run in four is guns-only: no fixed partner gun and no active, but a random
                // secondary instead.
                bool onlyGun = UnityEngine.Random.value < 0.25f;

                ETGModConsole.Log("--Loadout Randomized--");

                string starter = starterGuns[Rand(0, starterGuns.Length)];
                // A 1% roll swaps the starter for casey, which also blocks the guns-only
                // secondary.
                bool casey = UnityEngine.Random.value < 0.01;
                if (casey)
                {
                    starter = "casey";
                }

                PickupObject gun = Game.Items[starter];
                LogStat("Gun", gun.GetComponent<Gun>().DisplayName, baseColor);
                LootEngine.TryGivePrefabToPlayer(gun.gameObject, Game.PrimaryPlayer, false);

                // Only rusty and budget starters have a partner gun; the rest get no secondary
                // here.
                if (!onlyGun)
                {
                    if (starter.Contains("rusty"))
                    {
                        LootEngine.TryGivePrefabToPlayer(Game.Items["crossbow"].gameObject, Game.PrimaryPlayer, false);
                        LogStat("Secondary", "crossbow", baseColor);
                    }

                    if (starter.Contains("budget"))
                    {
                        LootEngine.TryGivePrefabToPlayer(Game.Items["sawed_off"].gameObject, Game.PrimaryPlayer, false);
                        LogStat("Secondary", "sawed_off", baseColor);
                    }
                }
                else if (!casey)
                {
                    var g = player.inventory.AddGunToInventory(PickupObjectDatabase.GetRandomGun(), false);
                    LogStat("Secondary", g.DisplayName, baseColor);
                }

                // Fresh System.Random and an empty exclusion list each call.
                PickupObject passive = PickupObjectDatabase.GetRandomPassiveOfQualities(new System.Random(), new List<int>(), allQualities);
                LogStat("Passive", passive.EncounterNameOrDisplayName, baseColor);
                LootEngine.TryGivePrefabToPlayer(passive.gameObject, Game.PrimaryPlayer, false);

                if (!onlyGun)
                {
                    // Drawn from the list BuildItemLists filled; gun is reused to hold the active
                    // pickup.
                    int index = UnityEngine.Random.Range(0, actives.Count);
                    gun = Game.Items[actives[index]];
                    LogStat("Active", actives[index], baseColor);
                    LootEngine.TryGivePrefabToPlayer(gun.gameObject, Game.PrimaryPlayer, false);
                }
            }
        }

        /// <summary>
        /// Skips IDs containing dupe and IDs that resolve to null. The three type checks are
        /// independent, so a pickup matching several types lands in each list.
        /// </summary>
        public static void BuildItemLists()
        {
            guns = new List<string>();
            actives = new List<string>();
            passives = new List<string>();

            foreach (var itemName in Game.Items.AllIDs)
            {
                if (itemName.Contains("dupe")) continue;

                var item = Game.Items[itemName];

                if (item == null) continue;

                if (item is Gun) guns.Add(itemName);
                if (item is PassiveItem) passives.Add(itemName);
                if (item is PlayerItem) actives.Add(itemName);
            }
        }

        static void LogStat(string name, float value, string color, bool percentage)
        {
            ETGModConsole.Log(color + name + ":  " + (int)value + (percentage ? "%" : "") + "</color>");
        }

        static void LogStat(string name, string value, string color)
        {
            // Makes IDs readable: gungeon:sawed_off prints as sawed off.
            value = value.Replace("gungeon:", "");
            value = value.Replace("_", " ");
            ETGModConsole.Log(color + name + ":  " + value + "</color>");
        }

        /// <summary>
        /// Rand(0, 7) returns 0 to 6, covering every starterGuns index.
        /// </summary>
        static int Rand(int min, int max)
        {
            return UnityEngine.Random.Range(min, max);
        }

        static float Rand(float min, float max)
        {
            return UnityEngine.Random.Range(min, max);
        }
    }
}
