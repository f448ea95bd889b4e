/*
 * Lets tests drive a three-key dictionary type in the ClrExtensions assembly by wrapping one of
 * its instances and forwarding MakeKey, Add, the indexer setter, ContainsKey and Remove to the
 * target's members of the same names through reflection. The static constructor resolves the
 * target type once for each closed set of type arguments. AttachShadow or the constructor then
 * wraps an existing object, and every instance call goes through the m_privateObject that
 * BaseShadow supplies. Each forwarder fills two parallel arrays, parameter types and argument
 * values, in the target's parameter order. Any argument that is itself a BaseShadow is swapped for
 * its Target, so the wrapped object, not the accessor, reaches the target method.
 */
namespace ClrExtensions.System.Collections
{
    using global::System;
    using global::System.Data;
    using global::System.Reflection;
    using Microsoft.VisualStudio.TestTools.UnitTesting;
    
    /// <summary>
    /// The shadowed type is named by its CLR name, where the backtick suffix is the generic arity:
    /// four here, for three keys and a value.
    /// </summary>
    [ShadowingAttribute("ClrExtensions.System.Collections.Dictionary`4")]
    public class Dictionary_Accessor<TKey1, TKey2, TKey3, TValue> : BaseShadow
    {
        
        /// <summary>
        /// Holds the resolved target type. Because it is a static field of a generic class, each
        /// combination of TKey1, TKey2, TKey3 and TValue gets its own copy, filled by its own run
        /// of the static constructor.
        /// </summary>
        protected static PrivateType m_privateType;
        
        static Dictionary_Accessor()
        {
            string assemblyFullName = "ClrExtensions, Version=1.2.3201.341, Culture=neutral, PublicKeyToken=null";
            // The accessor's own closed type, for example Dictionary_Accessor<int, string, Guid,
            // object>, is handed to BaseShadow.GetTargetType, and the FullName of the returned
            // type is the name looked up in the named assembly. Any exception thrown here surfaces
            // as a TypeInitializationException on first use, and the class stays unusable for that
            // set of type arguments.
            m_privateType = new PrivateType(assemblyFullName, BaseShadow.GetTargetType(typeof(Dictionary_Accessor<,,,>).MakeGenericType(typeof(TKey1), typeof(TKey2), typeof(TKey3), typeof(TValue))).FullName);
        }
        
        /// <summary>
        /// The PrivateObject must already point at a target instance. It is passed to BaseShadow,
        /// whose m_privateObject the instance members below call through.
        /// </summary>
        public Dictionary_Accessor(PrivateObject target) : 
                base(target)
        {
        }
        
        /// <summary>
        /// Gives callers the same resolved type the forwarders use, so they can create or reach
        /// target instances without resolving the name a second time.
        /// </summary>
        public static PrivateType ShadowedType
        {
            get
            {
                return m_privateType;
            }
        }
        
        public static Dictionary_Accessor<TKey1, TKey2, TKey3, TValue> AttachShadow(object target)
        {
            // The PrivateObject is built with m_privateType, so member lookups use the dictionary
            // type resolved above.
            return new Dictionary_Accessor<TKey1, TKey2, TKey3, TValue>(new PrivateObject(target, m_privateType));
        }
        
        [ShadowingAttribute("MakeKey@3")]
        public static Tuple<TKey1, TKey2, TKey3> MakeKey(TKey1 key1, TKey2 key2, TKey3 key3)
        {
            // argumentTypes fixes which overload is called even when a key is null, because a null
            // value carries no runtime type. Slot i holds the type that GetTargetType returns for
            // the i-th key type.
            Type[] argumentTypes = new Type[3];
            object[] arguments = new object[3];
            argumentTypes[0] = BaseShadow.GetTargetType(typeof(TKey1));
            argumentTypes[1] = BaseShadow.GetTargetType(typeof(TKey2));
            argumentTypes[2] = BaseShadow.GetTargetType(typeof(TKey3));
            arguments[0] = ((object)(key1));
            // A null key skips the unwrap and is passed on as null. A key that is a BaseShadow is
            // replaced by its Target. For example, an accessor that wraps some inner object is
            // handed over as that inner object.
            if ((arguments[0] != null))
            {
                BaseShadow argumentAsShadow = (arguments[0] as BaseShadow);
                if ((arguments[0] is BaseShadow))
                {
                    arguments[0] = argumentAsShadow.Target;
                }
                else
                {
                    arguments[0] = arguments[0];
                }
            }
            arguments[1] = ((object)(key2));
            if ((arguments[1] != null))
            {
                BaseShadow argumentAsShadow0 = (arguments[1] as BaseShadow);
                if ((arguments[1] is BaseShadow))
                {
                    arguments[1] = argumentAsShadow0.Target;
                }
                else
                {
                    arguments[1] = arguments[1];
                }
            }
            arguments[2] = ((object)(key3));
            if ((arguments[2] != null))
            {
                BaseShadow argumentAsShadow1 = (arguments[2] as BaseShadow);
                if ((arguments[2] is BaseShadow))
                {
                    arguments[2] = argumentAsShadow1.Target;
                }
                else
                {
                    arguments[2] = arguments[2];
                }
            }
            // The three keys reach the target's MakeKey in the order key1, key2, key3, matching
            // argumentTypes slot for slot.
            object result = m_privateType.InvokeStatic("MakeKey", argumentTypes, arguments);
            Type returnType = typeof(Tuple<TKey1, TKey2, TKey3>);
            // The result is wrapped only if the declared return type is itself a BaseShadow. In
            // that case that type's static AttachShadow is looked up and invoked through
            // reflection. Otherwise the raw object is returned unchanged.
            if (returnType.IsSubclassOf(typeof(BaseShadow)))
            {
                MethodInfo attachShadow = returnType.GetMethod("AttachShadow");
                object[] shadowArguments = new object[] {
                        result};
                result = attachShadow.Invoke(null, shadowArguments);
            }
            // The cast needs the target's MakeKey to return a Tuple<TKey1, TKey2, TKey3>. Any
            // other object throws InvalidCastException here.
            return ((Tuple<TKey1, TKey2, TKey3>)(result));
        }
        
        [ShadowingAttribute("Add@4")]
        public void Add(TKey1 key1, TKey2 key2, TKey3 key3, TValue value)
        {
            Type[] argumentTypes = new Type[4];
            object[] arguments = new object[4];
            argumentTypes[0] = BaseShadow.GetTargetType(typeof(TKey1));
            argumentTypes[1] = BaseShadow.GetTargetType(typeof(TKey2));
            argumentTypes[2] = BaseShadow.GetTargetType(typeof(TKey3));
            // The value's type goes last, giving the order key1, key2, key3, value that the
            // target's Add expects.
            argumentTypes[3] = BaseShadow.GetTargetType(typeof(TValue));
            arguments[0] = ((object)(key1));
            if ((arguments[0] != null))
            {
                BaseShadow argumentAsShadow = (arguments[0] as BaseShadow);
                if ((arguments[0] is BaseShadow))
                {
                    arguments[0] = argumentAsShadow.Target;
                }
                else
                {
                    arguments[0] = arguments[0];
                }
            }
            arguments[1] = ((object)(key2));
            if ((arguments[1] != null))
            {
                BaseShadow argumentAsShadow0 = (arguments[1] as BaseShadow);
                if ((arguments[1] is BaseShadow))
                {
                    arguments[1] = argumentAsShadow0.Target;
                }
                else
                {
                    arguments[1] = arguments[1];
                }
            }
            arguments[2] = ((object)(key3));
            if ((arguments[2] != null))
            {
                BaseShadow argumentAsShadow1 = (arguments[2] as BaseShadow);
                if ((arguments[2] is BaseShadow))
                {
                    arguments[2] = argumentAsShadow1.Target;
                }
                else
                {
                    arguments[2] = arguments[2];
                }
            }
            arguments[3] = ((object)(value));
            if ((arguments[3] != null))
            {
                BaseShadow argumentAsShadow2 = (arguments[3] as BaseShadow);
                if ((arguments[3] is BaseShadow))
                {
                    arguments[3] = argumentAsShadow2.Target;
                }
                else
                {
                    arguments[3] = arguments[3];
                }
            }
            // PrivateObject.Invoke selects Add by name and by the four types in argumentTypes. Any
            // return value is discarded.
            m_privateObject.Invoke("Add", argumentTypes, arguments);
        }
        
        [ShadowingAttribute("Item")]
        public TValue this[TKey1 key1, TKey2 key2, TKey3 key3]
        {
            [ShadowingAttribute("set_Item@4")]
            set
            {
                Type[] argumentTypes = new Type[4];
                object[] arguments = new object[4];
                argumentTypes[0] = BaseShadow.GetTargetType(typeof(TKey1));
                argumentTypes[1] = BaseShadow.GetTargetType(typeof(TKey2));
                argumentTypes[2] = BaseShadow.GetTargetType(typeof(TKey3));
                argumentTypes[3] = BaseShadow.GetTargetType(typeof(TValue));
                arguments[0] = ((object)(key1));
                if ((arguments[0] != null))
                {
                    BaseShadow argumentAsShadow = (arguments[0] as BaseShadow);
                    if ((arguments[0] is BaseShadow))
                    {
                        arguments[0] = argumentAsShadow.Target;
                    }
                    else
                    {
                        arguments[0] = arguments[0];
                    }
                }
                arguments[1] = ((object)(key2));
                if ((arguments[1] != null))
                {
                    BaseShadow argumentAsShadow0 = (arguments[1] as BaseShadow);
                    if ((arguments[1] is BaseShadow))
                    {
                        arguments[1] = argumentAsShadow0.Target;
                    }
                    else
                    {
                        arguments[1] = arguments[1];
                    }
                }
                arguments[2] = ((object)(key3));
                if ((arguments[2] != null))
                {
                    BaseShadow argumentAsShadow1 = (arguments[2] as BaseShadow);
                    if ((arguments[2] is BaseShadow))
                    {
                        arguments[2] = argumentAsShadow1.Target;
                    }
                    else
                    {
                        arguments[2] = arguments[2];
                    }
                }
                arguments[3] = ((object)(value));
                if ((arguments[3] != null))
                {
                    BaseShadow argumentAsShadow2 = (arguments[3] as BaseShadow);
                    if ((arguments[3] is BaseShadow))
                    {
                        arguments[3] = argumentAsShadow2.Target;
                    }
                    else
                    {
                        arguments[3] = arguments[3];
                    }
                }
                m_privateObject.Invoke("set_Item", argumentTypes, arguments);
            }
        }
        
        [ShadowingAttribute("ContainsKey@3")]
        public bool ContainsKey(TKey1 key1, TKey2 key2, TKey3 key3)
        {
            Type[] argumentTypes = new Type[3];
            object[] arguments = new object[3];
            argumentTypes[0] = BaseShadow.GetTargetType(typeof(TKey1));
            argumentTypes[1] = BaseShadow.GetTargetType(typeof(TKey2));
            argumentTypes[2] = BaseShadow.GetTargetType(typeof(TKey3));
            arguments[0] = ((object)(key1));
            if ((arguments[0] != null))
            {
                BaseShadow argumentAsShadow = (arguments[0] as BaseShadow);
                if ((arguments[0] is BaseShadow))
                {
                    arguments[0] = argumentAsShadow.Target;
                }
                else
                {
                    arguments[0] = arguments[0];
                }
            }
            arguments[1] = ((object)(key2));
            if ((arguments[1] != null))
            {
                BaseShadow argumentAsShadow0 = (arguments[1] as BaseShadow);
                if ((arguments[1] is BaseShadow))
                {
                    arguments[1] = argumentAsShadow0.Target;
                }
                else
                {
                    arguments[1] = arguments[1];
                }
            }
            arguments[2] = ((object)(key3));
            if ((arguments[2] != null))
            {
                BaseShadow argumentAsShadow1 = (arguments[2] as BaseShadow);
                if ((arguments[2] is BaseShadow))
                {
                    arguments[2] = argumentAsShadow1.Target;
                }
                else
                {
                    arguments[2] = arguments[2];
                }
            }
            // The boxed result of Invoke is unboxed to bool, so the target's ContainsKey must
            // return a bool.
            return ((bool)(m_privateObject.Invoke("ContainsKey", argumentTypes, arguments)));
        }
        
        [ShadowingAttribute("Remove@3")]
        public bool Remove(TKey1 key1, TKey2 key2, TKey3 key3)
        {
            Type[] argumentTypes = new Type[3];
            object[] arguments = new object[3];
            argumentTypes[0] = BaseShadow.GetTargetType(typeof(TKey1));
            argumentTypes[1] = BaseShadow.GetTargetType(typeof(TKey2));
            argumentTypes[2] = BaseShadow.GetTargetType(typeof(TKey3));
            arguments[0] = ((object)(key1));
            if ((arguments[0] != null))
            {
                BaseShadow argumentAsShadow = (arguments[0] as BaseShadow);
                if ((arguments[0] is BaseShadow))
                {
                    arguments[0] = argumentAsShadow.Target;
                }
                else
                {
                    arguments[0] = arguments[0];
                }
            }
            arguments[1] = ((object)(key2));
            if ((arguments[1] != null))
            {
                BaseShadow argumentAsShadow0 = (arguments[1] as BaseShadow);
                if ((arguments[1] is BaseShadow))
                {
                    arguments[1] = argumentAsShadow0.Target;
                }
                else
                {
                    arguments[1] = arguments[1];
                }
            }
            arguments[2] = ((object)(key3));
            if ((arguments[2] != null))
            {
                BaseShadow argumentAsShadow1 = (arguments[2] as BaseShadow);
                if ((arguments[2] is BaseShadow))
                {
                    arguments[2] = argumentAsShadow1.Target;
                }
                else
                {
                    arguments[2] = arguments[2];
                }
            }
            return ((bool)(m_privateObject.Invoke("Remove", argumentTypes, arguments)));
        }
    }
}
