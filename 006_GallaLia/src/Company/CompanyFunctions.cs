using GallaLia.Structures;
using SelvoNia.Structures;
using System;
using System.Collections.Generic;
using System.Threading.Tasks;

namespace GallaLia.Company
{
    public static class CompanyFunctions
    {
        /// <summary>
        /// Gets all companies in the company table
        /// </summary>
        /// <returns>List of all companies</returns>
        public static IEnumerable<SelvoNia.Company> GetCompanyList(NetworkInfo networkInfo, bool includeDisabled)
        {
            // The flag is formatted into the path as "True"/"False".
            var request = Helpers.CreateWebRequest(networkInfo, "GET", string.Format("GetCompanyList/{0}", includeDisabled), true);
            return Helpers.GetResult<IEnumerable<SelvoNia.Company>>(request);
        }

        /// <summary>
        /// Adds a new company to the company list
        /// </summary>
        /// <param name="company"></param>
        /// <returns></returns>
        public static Dictionary<string, string> AddCompany(NetworkInfo networkInfo, SelvoNia.Company company)
        {
            var request = Helpers.CreateWebRequest(networkInfo, "PUT", "AddCompany", true);
            Helpers.WriteToWebRequest(request, company);
            return Helpers.GetResult<Dictionary<string, string>>(request);
        }

        /// <summary>
        /// Deletes a company from the company table
        /// </summary>
        /// <param name="companyId"></param>
        /// <returns></returns>
        public static Dictionary<string, string> DeleteCompany(NetworkInfo networkInfo, Guid companyId)
        {
            // The company Guid is formatted in hyphenated form.
            var request = Helpers.CreateWebRequest(networkInfo, "DELETE", string.Format("DeleteCompany/{0}", companyId), true);
            return Helpers.GetResult<Dictionary<string, string>>(request);
        }

        /// <summary>
        /// Gets the details associated with the company: DBS, Contact Incident and Company Induction
        /// </summary>
        /// <param name="companyId"></param>
        /// <returns></returns>
        public static IEnumerable<SelvoNia.ExtendedCompany> GetExtendedCompany(NetworkInfo networkInfo, string companyId)
        {
            // The company id is taken as a string here, while other methods use Guid; it is put
            // into the path unchanged.
            var request = Helpers.CreateWebRequest(networkInfo, "GET", string.Format("GetExtendedCompany/{0}", companyId), true);
            return Helpers.GetResult<IEnumerable<SelvoNia.ExtendedCompany>>(request);
        }

        /// <summary>
        /// Adds an extended company entry for DBS, Incidents and Inductions
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="extendedCompany"></param>
        /// <returns></returns>
        public static Dictionary<string, string> AddExtendedCompany(NetworkInfo networkInfo, SelvoNia.ExtendedCompany extendedCompany)
        {
            var request = Helpers.CreateWebRequest(networkInfo, "PUT", string.Format("AddExtendedCompany"), true);
            Helpers.WriteToWebRequest(request, extendedCompany);
            return Helpers.GetResult<Dictionary<string, string>>(request);
        }

        /// <summary>
        /// Gets all personnel that are associated with the company
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="companyId"></param>
        /// <returns></returns>
        public static async Task<IEnumerable<DBSRecord>> GetCompanyPersonnel(NetworkInfo networkInfo, Guid companyId)
        {
            // Asynchronous; the returned records are DBSRecord entries for the company's
            // personnel.
            var request = Helpers.CreateWebRequest(networkInfo, "GET", string.Format("GetCompanyPersonnel/{0}", companyId), true);
            return await Helpers.GetResultAsync<IEnumerable<DBSRecord>>(request);
        }

        public static Dictionary<string, string> AddDbsRecordToCompany(NetworkInfo networkInfo, Guid companyId, string dbsId)
        {
            // This association is made through a GET with both ids in the path, company first.
            var request = Helpers.CreateWebRequest(networkInfo, "GET", string.Format("AddDbsRecordToCompany/{0}/{1}", companyId, dbsId), true);
            return Helpers.GetResult<Dictionary<string, string>>(request);
        }
    }
}
