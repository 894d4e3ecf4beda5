/*
 * Returns the current region's two-letter ISO code and its English and native names, as
 * RegionInfo.CurrentRegion reports them.
 */
using System.Globalization;

namespace NorleTra.Updater.Machine.Region
{
    public static class Localization
    {
        public static string RegionISOCode()
        {
            // For example, a machine set to United Kingdom gives 'GB'.
            return RegionInfo.CurrentRegion.TwoLetterISORegionName;
        }

        public static string RegionEnglishName()
        {
            return RegionInfo.CurrentRegion.EnglishName;
        }

        public static string RegionNativeName()
        {
            return RegionInfo.CurrentRegion.NativeName;
        }

    }
}
