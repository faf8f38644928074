/*
 * Checks that each of the eleven skin images from the Resources class comes back as a non-null
 * Bitmap.
 */
using System.Drawing;
using HardMetalForm1.My.Resources;
using Xunit;

public class ResourcesTests
{
    [Fact]
    public void EachSkinBitmapIsReadFromTheEmbeddedResources()
    {
        Bitmap[] skins = {
            Resources.ColdSteelHeader1, Resources.MacStyleGelb, Resources.MacStyleGelbKlick, Resources.MacStyleGelbOver,
            Resources.MacStyleGrün, Resources.MacStyleGrünCloseKlick, Resources.MacStyleGrünCloseOver, Resources.MacSTyleRot,
            Resources.MacStylerotCloseKlick, Resources.MacStyleRotCloseOver, Resources.MetalHardFormSite };
        // Assert.All checks every element and reports all null entries together, not just the
        // first.
        Assert.All(skins, Assert.NotNull);
    }
}
