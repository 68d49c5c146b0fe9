/*
 * xUnit checks of the mod's console commands, driven like Program: Run sets up a fresh game, loads
 * the mod and runs one command line, and each test then inspects the player's health, stats, items
 * and the console log. Open gives a player a chest of blasphemy and dart_gun, through which the
 * pelnorix gun trade is observed. Tests run one at a time because each Run resets shared static
 * state.
 */
using System;
using System.Linq;
using Gungeon;
using UnityEngine;
using Xunit;
using Stat = PlayerStats.StatType;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

// The game's state is static: each test sets up a fresh game and, at its end, undoes a chest hook left by pelnorix
// (a chest opened for another player does that).
public class ModTests : IDisposable
{
    static PlayerController Run(string command, PlayableCharacters? who = PlayableCharacters.Pilot)
    {
        var player = Program.SetUp(who);
        Program.LoadMod();
        ETGModConsole.RunCommand(command);
        return player;
    }

    static Chest Open(PlayerController player, bool rainbow = false)
    {
        var chest = new GameObject("chest").AddComponent<Chest>();
        chest.IsRainbowChest = rainbow;
        // Each chest offers only blasphemy and dart_gun, both guns, so any other item in its
        // contents comes from outside this loot table.
        chest.lootTable.lootTable = new GenericLootTable(Game.Items["blasphemy"], Game.Items["dart_gun"]);
        chest.ForceOpen(player);
        return chest;
    }

    public void Dispose() { Open(new GameObject("other").AddComponent<PlayerController>()); }

    [Fact]
    public void Eden_RandomizesStatsAndLoadout()
    {
        var p = Run("eden");
        var h = p.healthHaver;
        float health = h.GetMaxHealth(), blanks = p.stats.GetBaseStatValue(Stat.AdditionalBlanksPerFloor);
        Assert.InRange(health, 1, 3);
        Assert.Equal(health, p.stats.GetBaseStatValue(Stat.Health));
        // Allowed armor by health: health 1 gives 1 to 4, health 2 gives 0 to 2, and health 3
        // gives 0 to 1.
        Assert.InRange(h.Armor, health == 1 ? 1 : 0, 4 - health + (health == 1 ? 1 : 0));
        Assert.InRange(blanks, -1, 1);
        // Blanks start at 2 and move by the per-floor stat, so they end up between 1 and 3.
        Assert.Equal(2 + blanks, p.Blanks);
        Assert.InRange(p.stats.GetBaseStatValue(Stat.Damage), 0.8f, 1.2f);
        Assert.InRange(p.stats.GetBaseStatValue(Stat.MovementSpeed), 0.8f * 7, 1.2f * 7);
        Assert.InRange(p.stats.GetBaseStatValue(Stat.RateOfFire), 0.8f, 1.5f);
        Assert.Contains("<color=#ffffffff>---Stats Randomized---</color>", ETGModConsole.Lines);
        Assert.Contains(ETGModConsole.Lines, l => l.EndsWith("Health:  " + health + "</color>"));
        var starters = new[] { "rusty_sidearm", "budget_revolver", "robots_right_hand", "blasphemy", "marine_sidearm", "rogue_special", "dart_gun", "casey" };
        Assert.Contains(p.inventory.AllGuns[0].name, starters);
        Assert.Single(p.passiveItems);
        Assert.Contains(ETGModConsole.Lines, l => l.EndsWith("Passive:  " + p.passiveItems[0].name.Replace("_", " ") + "</color>"));
        // Each active item has one log line, in the same order, with underscores shown as spaces.
        Assert.Equal(p.activeItems.Select(a => "<color=#5555ffff>Active:  " + a.name.Replace("_", " ") + "</color>"), ETGModConsole.Lines.Where(l => l.Contains("Active:")));
    }

    [Fact]
    public void Eden_RobotGetsArmorOnly()
    {
        var p = Run("eden", PlayableCharacters.Robot);
        // The Robot is expected to end with no health and 2 to 7 armor, logged as health 0.
        Assert.Equal(0, p.healthHaver.GetCurrentHealth());
        Assert.InRange(p.healthHaver.Armor, 2, 7);
        Assert.Contains("<color=#ff5555ff>Health:  0</color>", ETGModConsole.Lines);
    }

    [Fact]
    public void NoPlayer_TheLostAndPelnorixLogTheirError_EdenDoesNothing()
    {
        // Without a player, eden logs nothing; thelost and pelnorix then log one line each, in the
        // order they are run.
        Run("eden", null);
        Assert.Empty(ETGModConsole.Lines);
        ETGModConsole.RunCommand("thelost");
        ETGModConsole.RunCommand("pelnorix");
        Assert.Equal(new[] { "--Error: Could not find player!--", "<color=#FF0000FF>Please select a character and enter the gungeon.</color>" }, ETGModConsole.Lines);
    }

    [Fact]
    public void TheLost_LimitsHealthAndResetsIt()
    {
        var p = Run("thelost");
        // Running it twice still leaves one HealthLimiter, but the greeting is logged twice.
        ETGModConsole.RunCommand("thelost");
        var h = p.healthHaver;
        // After a tick, health and maximum health are expected to be 1, with no armor.
        GameObject.Tick();
        Assert.Single(p.gameObject.components.OfType<TheLost.HealthLimiter>());
        Assert.Equal(new[] { 1f, 1f, 0f }, new[] { h.GetCurrentHealth(), h.GetMaxHealth(), h.Armor });
        h.Armor = 2;
        GameObject.Tick();
        Assert.Equal(0f, h.Armor);
        // From 1 health this leaves 0.5, and it is expected to set NextShotKills.
        h.ApplyDamage(0.5f);
        Assert.True(h.NextShotKills);
        // Leaving the first room for the second is expected to clear NextShotKills and heal back
        // to 1.
        p.transform.position = new Vector3(15, 5, 0);
        GameObject.Tick();
        Assert.False(h.NextShotKills);
        Assert.Equal(1f, h.GetCurrentHealth());
        // NextShotKills is off here, so this takes health to 0.5; the room clear is expected to
        // restore 1.
        h.ApplyDamage(0.5f);
        p.OnRoomCleared();
        Assert.Equal(new[] { 1f, 0f }, new[] { h.GetCurrentHealth(), h.Armor });
        Assert.False(h.NextShotKills);
        Assert.Equal(new[] { "--Good luck lol--", "--Good luck lol--" }, ETGModConsole.Lines);
    }

    [Fact]
    public void TheLost_RobotIsWarned()
    {
        Run("thelost", PlayableCharacters.Robot);
        Assert.Equal(new[] { "Robot machine broke. Try another character.", "--Good luck lol--" }, ETGModConsole.Lines);
    }

    [Fact]
    public void Pelnorix_GivesItsItemsAndTradesChestGunsHalfTheTime()
    {
        var p = Run("pelnorix");
        var tear = (Gun)Game.Items["tear_jerker"];
        Assert.Equal(new[] { tear }, p.inventory.AllGuns);
        Assert.True(tear.InfiniteAmmo && !tear.CanBeDropped);
        Assert.Equal(new[] { "directional_pad", "bloody_eye" }, p.passiveItems.Select(i => i.name));
        Assert.Equal("bomb", p.activeItems.Single().name);
        // Forty chests with one random gun each: both outcomes are expected, and each chest whose
        // gun became a passive logs one trade line.
        var chests = Enumerable.Range(0, 40).Select(i => Open(p)).ToList();
        Assert.Contains(chests, c => c.contents[0] is Gun);
        Assert.Contains(chests, c => c.contents[0] is PassiveItem);
        Assert.Equal(chests.Count(c => c.contents[0] is PassiveItem), ETGModConsole.Lines.Count(l => l == "replacing gun for: chest"));
        Assert.Same(tear, p.inventory.CurrentGun);
    }

    [Fact]
    public void Pelnorix_TradesAtMostThreeGuns_NotFromRainbowChests()
    {
        var p = Run("pelnorix");
        // The reward table now holds only casey, so a traded chest ends with casey.
        GameManager.Instance.RewardManager.ItemsLootTable = new GenericLootTable(Game.Items["casey"]);
        var traded = Enumerable.Range(0, 30).Select(i => Open(p)).Count(c => c.contents.Last().name == "casey");
        Assert.True(traded > 0);
        // Each trade is expected to write three log lines, and nothing else is expected in the
        // log.
        Assert.Equal(3 * traded, ETGModConsole.Lines.Count);
        Assert.All(Enumerable.Range(0, 10).Select(i => Open(p, true)), c => Assert.DoesNotContain(c.contents, i => i.name == "casey"));
    }

    [Fact]
    public void Pelnorix_ChestForAnotherPlayerUndoesTheHook()
    {
        var p = Run("pelnorix");
        var other = new GameObject("other").AddComponent<PlayerController>();
        // The other player's chest comes first; after it, all 20 chests for p keep their gun and
        // no trade is logged.
        Assert.All(new[] { other }.Concat(Enumerable.Repeat(p, 20)).Select(pl => Open(pl)).ToList(), c => Assert.IsType<Gun>(c.contents[0]));
        Assert.Empty(ETGModConsole.Lines);
    }
}
