-- Stand-in of the game's rules file bindata/lua/game.lua (the real one is unpacked from the game's
-- dgdata.zip). It holds only the entries the rules editor reads, in the order it reads them, each
-- value within its slider's range.

GameRules = {
    DefaultHeroBuildRadius = 20,

    WarScoreRewards = {
        HeroKillPerLevel = 1.5,
        HeroKillAssistPerLevel = 0.75,
        StructureKill = 50,
        GruntKill = 0.5,
        FlagCapture = 2,
    },

    DeathPenalty = {
        Light = 0.5,
        Normal = 1,
        Mean = 1.5,
        Draconic = 2,
    },

    GoldIncome = {
        Low = 0.8,
        Normal = 1,
        High = 1.5,
    },

    StartingGold = {
        Normal = 1500,
        High = 5000,
        Rich = 20000,
    },

    WarScoreRate = {
        Low = 0.5,
        Normal = 1,
        High = 2,
    },

    StartingWarScore = {
        Normal = 0,
        High = 1000,
        Rich = 3000,
    },

    FlagGold = {
        Slow = 0.5,
        Moderate = 1,
        Fast = 2,
    },

    Experience = {
        Low = 0.5,
        Normal = 1,
        High = 2,
    },

    NonHeroKillExpMult = 0.5,
    BountyMult = 0.5,
    WarScorePerHeroLevel = 5,
    SellMult = 0.5,
    ShopDistance = 10,
    DamagePercentForCredit = 0.3,
    OverKill = 0.25,
    DamageRangePercent = 0.1,
    CharacterCorpseTime = 30,
    CorpseDecayMult = 0.5,
    ArmorMitigationRate = 0.005,
    PortalExpMult = 1,
    PortalGoldMult = 1,

    Medals = {
        Annihilator = 10,
        Assasin = 20,
        Completion = 30,
        Crusher = 40,
        Greedy = 50,
        #MVP = 60,
        Patriot = 70,
        SiegeMaster = 80,
        TeamPlayer = 90,
        Unbreakable = 15,
        Unstoppable = 25,
        Winner = 35,
        WarMachine = 45,
    },

    HeroLevels = {
        { Amount = 0 },
        { Amount = 100 },
        { Amount = 250 },
        { Amount = 450 },
        { Amount = 700 },
        { Amount = 1000 },
        { Amount = 1350 },
        { Amount = 1750 },
        { Amount = 2200 },
        { Amount = 2700 },
        { Amount = 3250 },
        { Amount = 3850 },
        { Amount = 4500 },
        { Amount = 5200 },
        { Amount = 5950 },
        { Amount = 6750 },
        { Amount = 7600 },
        { Amount = 8500 },
        { Amount = 9450 },
        { Amount = 10450 },
    },
}
