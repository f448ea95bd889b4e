/*
 * Gives tests read access to a QueryParameter's Name and Value getters and its ToString, and
 * read-write access to its m_Name and m_Value fields, all by reflection on one wrapped
 * PrivateObject. Property wrappers call the accessor methods get_Name and get_Value with empty
 * type and argument arrays. Field wrappers use GetField and SetField directly, skipping any logic
 * in those getters. Setting a field and then reading the matching property lets a test see how the
 * property derives its result from stored state.
 */
namespace ClrExtensions.Net.Rest
{
    using System;
    using Microsoft.VisualStudio.TestTools.UnitTesting;
    
    
    /// <summary>
    ///Shadow class for ClrExtensions.Net.Rest.QueryParameter
    ///</summary>
    [ShadowingAttribute(@"ClrExtensions.Net.Rest.QueryParameter")]
    public class QueryParameter_Accessor : BaseShadow
    {
        protected static PrivateType m_privateType;
        
        /// <summary>
        ///Initialize static members.
        ///</summary>
        static QueryParameter_Accessor()
        {
            m_privateType = new PrivateType(@"ClrExtensions, Version=1.3.3214.3674, Culture=neutral, PublicKeyToken=null", @"ClrExtensions.Net.Rest.QueryParameter");
        }
        
        /// <summary>
        ///Constructor.
        ///</summary>
        public QueryParameter_Accessor(PrivateObject shadowed) : 
                base(shadowed)
        {
        }
        
        public static PrivateType ShadowedType
        {
            get
            {
                return m_privateType;
            }
        }
        
        /// <summary>
        ///AttachShadow.
        ///</summary>
        public static QueryParameter_Accessor AttachShadow(object target)
        {
            return new QueryParameter_Accessor(new PrivateObject(target, m_privateType));
        }
        
        [ShadowingAttribute("Name")]
        public string Name
        {
            [ShadowingAttribute("get_Name@0")]
            get
            {
                System.Type[] parameterTypes = new System.Type[0];
                object[] arguments = new object[0];
                // Property getters are invoked as methods by their get_ names; the empty type
                // array selects the parameterless accessor.
                return ((string)(this.m_privateObject.Invoke("get_Name", parameterTypes, arguments)));
            }
        }
        
        [ShadowingAttribute("Value")]
        public string Value
        {
            [ShadowingAttribute("get_Value@0")]
            get
            {
                System.Type[] parameterTypes = new System.Type[0];
                object[] arguments = new object[0];
                return ((string)(this.m_privateObject.Invoke("get_Value", parameterTypes, arguments)));
            }
        }
        
        /// <summary>
        ///ToString
        ///</summary>
        [ShadowingAttribute("ToString@0")]
        public override string ToString()
        {
            System.Type[] parameterTypes = new System.Type[0];
            object[] arguments = new object[0];
            // Calls ToString on the wrapped object, not on this wrapper, so a test sees the text
            // the shadowed type produces.
            return ((string)(this.m_privateObject.Invoke("ToString", parameterTypes, arguments)));
        }
        
        [ShadowingAttribute("m_Name")]
        public string m_Name
        {
            get
            {
                return ((string)(this.m_privateObject.GetField("m_Name")));
            }
            set
            {
                // Writes the private field directly, so a test can set a name that the read-only
                // Name wrapper gives no way to change.
                this.m_privateObject.SetField("m_Name", value);
            }
        }
        
        [ShadowingAttribute("m_Value")]
        public string m_Value
        {
            get
            {
                return ((string)(this.m_privateObject.GetField("m_Value")));
            }
            set
            {
                // Same direct write for the value; pairs with Value and ToString to check how
                // stored text is reported.
                this.m_privateObject.SetField("m_Value", value);
            }
        }
    }
}
