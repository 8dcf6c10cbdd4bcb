/*
 * Exposes one static factory method that returns a new admin_useraccountpolicies_edit_aspx page,
 * while the private constructor stops anyone creating the factory itself.
 */
namespace __ASP {
    using ASP;
    
    internal class FastObjectFactory_app_web_edit_aspx_3a995fc7 {
        
        private FastObjectFactory_app_web_edit_aspx_3a995fc7() {
        }

        public static object Create_ASP_admin_useraccountpolicies_edit_aspx() {
            return new ASP.admin_useraccountpolicies_edit_aspx();
        }
    }
}
