/*
 * Checks how filenamehandling splits a path string into its folder, full file name, bare name and
 * extension, including forward-slash paths and bare names with no folder or dot.
 */
using System_Helper;
using Xunit;

public class FileNameHandlingTests
{
    [Fact]
    public void SplitsAFullPathIntoFolderNameAndExtension()
    {
        const string full = @"c:\playout\audio\artist - title.mp3";
        Assert.Equal(@"c:\playout\audio\", filenamehandling.GetPath(full));
        Assert.Equal("artist - title.mp3", filenamehandling.GetFullName(full));
        Assert.Equal("artist - title", filenamehandling.GetName(full));
        Assert.Equal(".mp3", filenamehandling.GetExtension(full));
    }

    [Fact]
    public void ForwardSlashesAndNamesWithoutFolderOrExtension()
    {
        // The folder comes back ending in a backslash even though the input uses forward slashes,
        // and the dot in the folder "a.b" is not taken for an extension.
        Assert.Equal(@"/music/a.b\", filenamehandling.GetPath("/music/a.b/track.wav"));
        Assert.Equal("track", filenamehandling.GetName("/music/a.b/track.wav"));
        // With no separator and no dot, the path and extension are empty and RemoveExtension
        // returns the name unchanged.
        Assert.Equal("", filenamehandling.GetPath("track"));
        Assert.Equal("", filenamehandling.GetExtension("track"));
        Assert.Equal("track", filenamehandling.RemoveExtension("track"));
    }
}
