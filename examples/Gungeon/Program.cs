// The mod loader's part: set up the stand-in game, load the mod, run the command named on the command line,
// tick the game and print the console log and the player's state.
// Usage: Example.exe thelost|eden|pelnorix [robot|noplayer]
using System;
using System.Linq;
using Dungeonator;
using Gungeon;
using UnityEngine;

public static class Program
{
    /// <summary>
    /// Item IDs for SetUp; each becomes a GameObject of that name holding one Gun, PassiveItem or
    /// PlayerItem component, so the ID is also the name and the display name printed at the end.
    /// </summary>
    static readonly string[] guns = { "rusty_sidearm", "budget_revolver", "robots_right_hand", "blasphemy", "marine_sidearm",
        "rogue_special", "dart_gun", "casey", "crossbow", "sawed_off", "tear_jerker", "ak47_dupe_1" };
    /// <summary>
    /// These passives also make up the reward item loot table that SetUp installs.
    /// </summary>
    static readonly string[] passives = { "directional_pad", "bloody_eye", "scope", "bullet_time_dupe_2" };
    static readonly string[] actives = { "bomb", "supply_drop", "medkit" };

    public static int Main(string[] args)
    {
        // Without arguments it prints usage and exits with code 2; otherwise args[0] is handed to
        // the console as the whole command line.
        if (args.Length == 0) { Console.WriteLine("usage: Example.exe thelost|eden|pelnorix [robot|noplayer]"); return 2; }
        // The flags are searched in all of args, args[0] included, and noplayer wins over robot;
        // for example, 'Example.exe robot' makes a Robot and then logs that command robot is not
        // found.
        var player = SetUp(args.Contains("noplayer") ? (PlayableCharacters?)null : args.Contains("robot") ? PlayableCharacters.Robot : PlayableCharacters.Pilot);
        // SetUp replaces ETGModConsole.Commands with an empty group, so the mod is loaded after
        // it; otherwise its commands would be lost.
        LoadMod();
        ETGModConsole.RunCommand(args[0]);
        if (player != null)
        {
            // The first tick runs Start and FixedUpdate of each MonoBehaviour; the player's
            // FixedUpdate records the room at (5,5), which is the first one.
            GameObject.Tick();
            player.healthHaver.ApplyDamage(0.5f);
            // x=15 lies in the second room (x from 10 to 20), so the next tick's FixedUpdate
            // raises Exited on the first room.
            player.transform.position = new Vector3(15, 5, 0);
            GameObject.Tick();
            var chest = new GameObject("chest").AddComponent<Chest>();
            // The chest is not a rainbow chest, so it makes one pick from blasphemy and dart_gun,
            // and ForceOpen hands that pick to the player.
            chest.lootTable.lootTable = new GenericLootTable(Game.Items["blasphemy"], Game.Items["dart_gun"]);
            chest.ForceOpen(player);
        }
        // The log is printed only now, so it holds what the command, the ticks, the damage and the
        // chest wrote.
        Console.WriteLine(string.Join(Environment.NewLine, ETGModConsole.Lines));
        if (player != null)
        {
            var h = player.healthHaver;
            Console.WriteLine("player: {0}, health {1}/{2}, armor {3}, blanks {4}, next shot kills {5}", player.characterIdentity,
                h.GetCurrentHealth(), h.GetMaxHealth(), h.Armor, player.Blanks, h.NextShotKills);
            Console.WriteLine("guns: " + string.Join(", ", player.inventory.AllGuns.Select(g => g.DisplayName)) + "; current " + player.inventory.CurrentGun?.DisplayName);
            Console.WriteLine("passives: " + string.Join(", ", player.passiveItems.Select(p => p.name)));
            Console.WriteLine("actives: " + string.Join(", ", player.activeItems.Select(p => p.name)));
            Console.WriteLine("stats: " + string.Join(", ", Enum.GetValues(typeof(PlayerStats.StatType)).Cast<PlayerStats.StatType>()
                .Select(s => s + " " + player.stats.GetBaseStatValue(s))));
        }
        return 0;
    }

    // As the mod loader loads a mod: create its module, then Init and Start.
    public static void LoadMod()
    {
        var mod = new PelnorixMod();
        mod.Init();
        mod.Start();
    }

    // The stand-in game: the items (once), two rooms, and a player standing in the first, holding a starting loadout.
    public static PlayerController SetUp(PlayableCharacters? character)
    {
        // Game.Items is static and outlives SetUp calls, so the items are added only on the first
        // call, while bomb is still unknown; adding the same ID a second time would throw.
        if (Game.Items["bomb"] == null)
        {
            foreach (var id in guns) Game.Items.Add(id, new GameObject(id).AddComponent<Gun>());
            foreach (var id in passives) Game.Items.Add(id, new GameObject(id).AddComponent<PassiveItem>());
            foreach (var id in actives) Game.Items.Add(id, new GameObject(id).AddComponent<PlayerItem>());
            var lockpick = new GameObject("lockpick").AddComponent<PassiveItem>();
            lockpick.quality = PickupObject.ItemQuality.EXCLUDED;
            Game.Items.Add("lockpick", lockpick);
        }
        // Everything else is reset on every call: the live objects (so old players, chests and
        // items stop ticking), the commands, the log, and the GameManager, which is replaced along
        // with its dungeon.
        GameObject.Live.Clear();
        ETGModConsole.Commands = new ConsoleCommandGroup();
        ETGModConsole.Lines.Clear();
        GameManager.Instance = new GameManager();
        GameManager.Instance.RewardManager.ItemsLootTable = new GenericLootTable(passives.Select(p => Game.Items[p]).ToArray());
        GameManager.Instance.Dungeon.rooms.Add(new RoomHandler(0, 0, 10, 10));
        GameManager.Instance.Dungeon.rooms.Add(new RoomHandler(10, 0, 10, 10));
        // With no character the rooms exist, but there is no PrimaryPlayer.
        if (character == null) return null;
        var player = new GameObject("player").AddComponent<PlayerController>();
        player.characterIdentity = character.Value;
        player.transform.position = new Vector3(5, 5, 0);
        // These are given as pickups: rusty_sidearm becomes the current gun, scope and lockpick go
        // to passiveItems, and medkit goes to activeItems.
        foreach (var id in new[] { "rusty_sidearm", "scope", "lockpick", "medkit" })
            LootEngine.TryGivePrefabToPlayer(Game.Items[id].gameObject, player);
        player.startingPassiveItemIds.Add(Game.Items["lockpick"].PickupObjectId);
        return GameManager.Instance.PrimaryPlayer = player;
    }
}
