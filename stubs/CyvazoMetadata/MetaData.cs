// Stand-in for the outside CyvazoMetadata.MetaData control (the tag reader and writer DorraLix uses).
// It hands on to TagLibSharp: artist, title, album, first genre, year and notes go into the file's standard
// tags; the fields with no standard tag (second and third genre, valid-from/to dates, cue points, daypart
// string, sex) go into custom tags: ID3v2 TXXX frames for MP3 and WAV (WAV's "id3 " chunk), Xiph comments
// for FLAC. AudioEnd is read as the audio's length in seconds.
using System;
using System.Globalization;
using System.Windows.Forms;

namespace CyvazoMetadata
{
    public delegate void ErrorInMetadataEventHandler(string msg);

    public class MetaData : UserControl
    {
        /// <summary>The details of one audio file, as read from and written to its tags.</summary>
        public class FileDetails
        {
            public string Artist = "", Title = "", Album = "";
            public string Genre1 = "", Genre2 = "", Genre3 = "";
            public DateTime StartDate, EndDate;
            public double AudioStart, AudioEnd, IntroMarker, NextMarker;
            public string Year = "", Notes = "", DaypartInfo = "", Sex = "";
        }

        /// <summary>Raised with the reason when a file's tags can't be read or written.</summary>
        public event ErrorInMetadataEventHandler ErrorInMetadata;

        private const string DateFormat = "yyyy-MM-dd HH:mm:ss";
        private static readonly CultureInfo Inv = CultureInfo.InvariantCulture;

        /// <summary>Reads the file's tags into a FileDetails. On failure ErrorInMetadata is raised and an
        /// empty FileDetails comes back (unset dates are year 0001). The caller always passes False as
        /// the second argument; what True would do isn't known from the callers, so it isn't used.</summary>
        public object Readmetadata(string filename, bool option)
        {
            var d = new FileDetails();
            try
            {
                using (var file = TagLib.File.Create(filename))
                {
                    var tag = file.Tag;
                    d.Artist = tag.FirstPerformer ?? "";
                    d.Title = tag.Title ?? "";
                    d.Album = tag.Album ?? "";
                    d.Genre1 = tag.FirstGenre ?? "";
                    d.Year = tag.Year == 0 ? "" : tag.Year.ToString(Inv);
                    d.Notes = tag.Comment ?? "";
                    if (file.Properties != null) d.AudioEnd = file.Properties.Duration.TotalSeconds;

                    var custom = new CustomTags(file, false);
                    d.Genre2 = custom.Get("GENRE2");
                    d.Genre3 = custom.Get("GENRE3");
                    d.StartDate = ParseDate(custom.Get("STARTDATE"));
                    d.EndDate = ParseDate(custom.Get("ENDDATE"));
                    d.AudioStart = ParseDouble(custom.Get("AUDIOSTART"));
                    d.IntroMarker = ParseDouble(custom.Get("INTROMARKER"));
                    d.NextMarker = ParseDouble(custom.Get("NEXTMARKER"));
                    d.DaypartInfo = custom.Get("DAYPART");
                    d.Sex = custom.Get("SEX");
                }
            }
            catch (Exception ex)
            {
                ErrorInMetadata?.Invoke("Unable to read metadata from " + filename + ": " + ex.Message);
                return new FileDetails();
            }
            return d;
        }

        /// <summary>Writes the details into the file's tags. Returns False (and raises ErrorInMetadata)
        /// when the file can't be opened or saved, or Year is not a whole number.</summary>
        public bool Writemetadata(string filename, FileDetails details)
        {
            try
            {
                uint year = string.IsNullOrEmpty(details.Year) ? 0 : uint.Parse(details.Year, Inv);
                using (var file = TagLib.File.Create(filename))
                {
                    // The custom tag container is made first, so the standard fields below land in it too.
                    var custom = new CustomTags(file, true);
                    var tag = file.Tag;
                    tag.Performers = Many(details.Artist);
                    tag.Title = Blank(details.Title);
                    tag.Album = Blank(details.Album);
                    tag.Genres = Many(details.Genre1);
                    tag.Year = year;
                    tag.Comment = Blank(details.Notes);

                    custom.Set("GENRE2", details.Genre2);
                    custom.Set("GENRE3", details.Genre3);
                    custom.Set("STARTDATE", details.StartDate.ToString(DateFormat, Inv));
                    custom.Set("ENDDATE", details.EndDate.ToString(DateFormat, Inv));
                    custom.Set("AUDIOSTART", details.AudioStart.ToString("R", Inv));
                    custom.Set("INTROMARKER", details.IntroMarker.ToString("R", Inv));
                    custom.Set("NEXTMARKER", details.NextMarker.ToString("R", Inv));
                    custom.Set("DAYPART", details.DaypartInfo);
                    custom.Set("SEX", details.Sex);
                    file.Save();
                }
                return true;
            }
            catch (Exception ex)
            {
                ErrorInMetadata?.Invoke("Unable to write metadata to " + filename + ": " + ex.Message);
                return false;
            }
        }

        private static string Blank(string s) { return string.IsNullOrEmpty(s) ? null : s; }
        private static string[] Many(string s) { return string.IsNullOrEmpty(s) ? new string[0] : new[] { s }; }

        private static DateTime ParseDate(string s)
        {
            DateTime d;
            return DateTime.TryParseExact(s, DateFormat, Inv, DateTimeStyles.None, out d) ? d : default(DateTime);
        }

        private static double ParseDouble(string s)
        {
            double v;
            return double.TryParse(s, NumberStyles.Float, Inv, out v) ? v : 0.0;
        }

        /// <summary>Named text fields that have no standard tag: Xiph comments for FLAC/Ogg, else ID3v2 TXXX.</summary>
        private class CustomTags
        {
            private readonly TagLib.Ogg.XiphComment xiph;
            private readonly TagLib.Id3v2.Tag id3;

            public CustomTags(TagLib.File file, bool create)
            {
                if (file is TagLib.Flac.File || file is TagLib.Ogg.File)
                    xiph = file.GetTag(TagLib.TagTypes.Xiph, create) as TagLib.Ogg.XiphComment;
                else
                    id3 = file.GetTag(TagLib.TagTypes.Id3v2, create) as TagLib.Id3v2.Tag;
                if (create && xiph == null && id3 == null)
                    throw new NotSupportedException("the file type " + file.MimeType + " takes no custom tags");
            }

            public string Get(string key)
            {
                if (xiph != null) return xiph.GetFirstField(key) ?? "";
                if (id3 == null) return "";
                var frame = TagLib.Id3v2.UserTextInformationFrame.Get(id3, key, false);
                return frame != null && frame.Text.Length > 0 ? frame.Text[0] ?? "" : "";
            }

            public void Set(string key, string value)
            {
                if (xiph != null)
                {
                    if (string.IsNullOrEmpty(value)) xiph.RemoveField(key); else xiph.SetField(key, value);
                    return;
                }
                var frame = TagLib.Id3v2.UserTextInformationFrame.Get(id3, key, !string.IsNullOrEmpty(value));
                if (frame == null) return;
                if (string.IsNullOrEmpty(value)) id3.RemoveFrame(frame); else frame.Text = new[] { value };
            }
        }
    }
}
