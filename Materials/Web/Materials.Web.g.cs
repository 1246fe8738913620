namespace Materials.Web {
    using System;
    using System.ComponentModel.DataAnnotations;
    using System.Net.Browser;
    using System.Runtime.Serialization;
    using System.ServiceModel;
    using System.ServiceModel.DomainServices;
    using System.ServiceModel.DomainServices.Client;
    using System.ServiceModel.DomainServices.Client.ApplicationServices;
    using System.Windows;
    using System.Windows.Controls;
    using System.Windows.Ink;
    using System.Windows.Media.Animation;
    using System.Xml.Serialization;
    using Materials.Web;
    
    
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://schemas.datacontract.org/2004/07/Materials.Web")]
    public sealed partial class instock : Entity {
        
        private string _contract;
        
        private System.Nullable<System.DateTime> _dt;
        
        private int _id;
        
        private string _num;
        
        private string _proname;
        
        private System.Nullable<decimal> _quantity;
        
        private string _qunit;
        
        private string _remark;
        
        private string _summary;
        
        private System.Nullable<decimal> _weight;
        
        private string _wunit;
        
        public instock() {
            this.OnCreated();
        }
        
        [DataMemberAttribute()]
        [StringLengthAttribute(1000)]
        public string contract {
            get {
                return this._contract;
            }
            set {
                if ((this._contract != value)) {
                    this.OncontractChanging(value);
                    this.RaiseDataMemberChanging("contract");
                    this.ValidateProperty("contract", value);
                    this._contract = value;
                    this.RaiseDataMemberChanged("contract");
                    this.OncontractChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public System.Nullable<System.DateTime> dt {
            get {
                return this._dt;
            }
            set {
                if ((this._dt != value)) {
                    this.OndtChanging(value);
                    this.RaiseDataMemberChanging("dt");
                    this.ValidateProperty("dt", value);
                    this._dt = value;
                    this.RaiseDataMemberChanged("dt");
                    this.OndtChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        [KeyAttribute()]
        [RoundtripOriginalAttribute()]
        [EditableAttribute(false, AllowInitialValue=true)]
        public int id {
            get {
                return this._id;
            }
            set {
                if ((this._id != value)) {
                    this.OnidChanging(value);
                    this.ValidateProperty("id", value);
                    this._id = value;
                    this.RaisePropertyChanged("id");
                    this.OnidChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        [StringLengthAttribute(1000)]
        public string num {
            get {
                return this._num;
            }
            set {
                if ((this._num != value)) {
                    this.OnnumChanging(value);
                    this.RaiseDataMemberChanging("num");
                    this.ValidateProperty("num", value);
                    this._num = value;
                    this.RaiseDataMemberChanged("num");
                    this.OnnumChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        [StringLengthAttribute(100)]
        public string proname {
            get {
                return this._proname;
            }
            set {
                if ((this._proname != value)) {
                    this.OnpronameChanging(value);
                    this.RaiseDataMemberChanging("proname");
                    this.ValidateProperty("proname", value);
                    this._proname = value;
                    this.RaiseDataMemberChanged("proname");
                    this.OnpronameChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public System.Nullable<decimal> quantity {
            get {
                return this._quantity;
            }
            set {
                if ((this._quantity != value)) {
                    this.OnquantityChanging(value);
                    this.RaiseDataMemberChanging("quantity");
                    this.ValidateProperty("quantity", value);
                    this._quantity = value;
                    this.RaiseDataMemberChanged("quantity");
                    this.OnquantityChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        [StringLengthAttribute(100)]
        public string qunit {
            get {
                return this._qunit;
            }
            set {
                if ((this._qunit != value)) {
                    this.OnqunitChanging(value);
                    this.RaiseDataMemberChanging("qunit");
                    this.ValidateProperty("qunit", value);
                    this._qunit = value;
                    this.RaiseDataMemberChanged("qunit");
                    this.OnqunitChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        [StringLengthAttribute(1000)]
        public string remark {
            get {
                return this._remark;
            }
            set {
                if ((this._remark != value)) {
                    this.OnremarkChanging(value);
                    this.RaiseDataMemberChanging("remark");
                    this.ValidateProperty("remark", value);
                    this._remark = value;
                    this.RaiseDataMemberChanged("remark");
                    this.OnremarkChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        [StringLengthAttribute(1000)]
        public string summary {
            get {
                return this._summary;
            }
            set {
                if ((this._summary != value)) {
                    this.OnsummaryChanging(value);
                    this.RaiseDataMemberChanging("summary");
                    this.ValidateProperty("summary", value);
                    this._summary = value;
                    this.RaiseDataMemberChanged("summary");
                    this.OnsummaryChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public System.Nullable<decimal> weight {
            get {
                return this._weight;
            }
            set {
                if ((this._weight != value)) {
                    this.OnweightChanging(value);
                    this.RaiseDataMemberChanging("weight");
                    this.ValidateProperty("weight", value);
                    this._weight = value;
                    this.RaiseDataMemberChanged("weight");
                    this.OnweightChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        [StringLengthAttribute(100)]
        public string wunit {
            get {
                return this._wunit;
            }
            set {
                if ((this._wunit != value)) {
                    this.OnwunitChanging(value);
                    this.RaiseDataMemberChanging("wunit");
                    this.ValidateProperty("wunit", value);
                    this._wunit = value;
                    this.RaiseDataMemberChanged("wunit");
                    this.OnwunitChanged();
                }
            }
        }
        
        public override object GetIdentity() {
            return this._id;
        }
        
        partial void OnCreated();
        
        partial void OncontractChanged();
        
        partial void OncontractChanging(string value);
        
        partial void OndtChanged();
        
        partial void OndtChanging(System.Nullable<System.DateTime> value);
        
        partial void OnidChanged();
        
        partial void OnidChanging(int value);
        
        partial void OnnumChanged();
        
        partial void OnnumChanging(string value);
        
        partial void OnpronameChanged();
        
        partial void OnpronameChanging(string value);
        
        partial void OnquantityChanged();
        
        partial void OnquantityChanging(System.Nullable<decimal> value);
        
        partial void OnqunitChanged();
        
        partial void OnqunitChanging(string value);
        
        partial void OnremarkChanged();
        
        partial void OnremarkChanging(string value);
        
        partial void OnsummaryChanged();
        
        partial void OnsummaryChanging(string value);
        
        partial void OnweightChanged();
        
        partial void OnweightChanging(System.Nullable<decimal> value);
        
        partial void OnwunitChanged();
        
        partial void OnwunitChanging(string value);
    }
    
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://schemas.datacontract.org/2004/07/Materials.Web")]
    public sealed partial class MyIN : Entity {
        
        private string _contract;
        
        private System.DateTime _dt;
        
        private int _id;
        
        private string _num;
        
        private string _proname;
        
        private string _quantity;
        
        private string _remark;
        
        private string _sno;
        
        private string _unit;
        
        private string _weight;
        
        public MyIN() {
            this.OnCreated();
        }
        
        [DataMemberAttribute()]
        public string contract {
            get {
                return this._contract;
            }
            set {
                if ((this._contract != value)) {
                    this.OncontractChanging(value);
                    this.RaiseDataMemberChanging("contract");
                    this.ValidateProperty("contract", value);
                    this._contract = value;
                    this.RaiseDataMemberChanged("contract");
                    this.OncontractChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public System.DateTime dt {
            get {
                return this._dt;
            }
            set {
                if ((this._dt != value)) {
                    this.OndtChanging(value);
                    this.RaiseDataMemberChanging("dt");
                    this.ValidateProperty("dt", value);
                    this._dt = value;
                    this.RaiseDataMemberChanged("dt");
                    this.OndtChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        [KeyAttribute()]
        [RoundtripOriginalAttribute()]
        [EditableAttribute(false, AllowInitialValue=true)]
        public int id {
            get {
                return this._id;
            }
            set {
                if ((this._id != value)) {
                    this.OnidChanging(value);
                    this.ValidateProperty("id", value);
                    this._id = value;
                    this.RaisePropertyChanged("id");
                    this.OnidChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public string num {
            get {
                return this._num;
            }
            set {
                if ((this._num != value)) {
                    this.OnnumChanging(value);
                    this.RaiseDataMemberChanging("num");
                    this.ValidateProperty("num", value);
                    this._num = value;
                    this.RaiseDataMemberChanged("num");
                    this.OnnumChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public string proname {
            get {
                return this._proname;
            }
            set {
                if ((this._proname != value)) {
                    this.OnpronameChanging(value);
                    this.RaiseDataMemberChanging("proname");
                    this.ValidateProperty("proname", value);
                    this._proname = value;
                    this.RaiseDataMemberChanged("proname");
                    this.OnpronameChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public string quantity {
            get {
                return this._quantity;
            }
            set {
                if ((this._quantity != value)) {
                    this.OnquantityChanging(value);
                    this.RaiseDataMemberChanging("quantity");
                    this.ValidateProperty("quantity", value);
                    this._quantity = value;
                    this.RaiseDataMemberChanged("quantity");
                    this.OnquantityChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public string remark {
            get {
                return this._remark;
            }
            set {
                if ((this._remark != value)) {
                    this.OnremarkChanging(value);
                    this.RaiseDataMemberChanging("remark");
                    this.ValidateProperty("remark", value);
                    this._remark = value;
                    this.RaiseDataMemberChanged("remark");
                    this.OnremarkChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public string sno {
            get {
                return this._sno;
            }
            set {
                if ((this._sno != value)) {
                    this.OnsnoChanging(value);
                    this.RaiseDataMemberChanging("sno");
                    this.ValidateProperty("sno", value);
                    this._sno = value;
                    this.RaiseDataMemberChanged("sno");
                    this.OnsnoChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public string unit {
            get {
                return this._unit;
            }
            set {
                if ((this._unit != value)) {
                    this.OnunitChanging(value);
                    this.RaiseDataMemberChanging("unit");
                    this.ValidateProperty("unit", value);
                    this._unit = value;
                    this.RaiseDataMemberChanged("unit");
                    this.OnunitChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public string weight {
            get {
                return this._weight;
            }
            set {
                if ((this._weight != value)) {
                    this.OnweightChanging(value);
                    this.RaiseDataMemberChanging("weight");
                    this.ValidateProperty("weight", value);
                    this._weight = value;
                    this.RaiseDataMemberChanged("weight");
                    this.OnweightChanged();
                }
            }
        }
        
        public override object GetIdentity() {
            return this._id;
        }
        
        partial void OnCreated();
        
        partial void OncontractChanged();
        
        partial void OncontractChanging(string value);
        
        partial void OndtChanged();
        
        partial void OndtChanging(System.DateTime value);
        
        partial void OnidChanged();
        
        partial void OnidChanging(int value);
        
        partial void OnnumChanged();
        
        partial void OnnumChanging(string value);
        
        partial void OnpronameChanged();
        
        partial void OnpronameChanging(string value);
        
        partial void OnquantityChanged();
        
        partial void OnquantityChanging(string value);
        
        partial void OnremarkChanged();
        
        partial void OnremarkChanging(string value);
        
        partial void OnsnoChanged();
        
        partial void OnsnoChanging(string value);
        
        partial void OnunitChanged();
        
        partial void OnunitChanging(string value);
        
        partial void OnweightChanged();
        
        partial void OnweightChanging(string value);
    }
    
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://schemas.datacontract.org/2004/07/Materials.Web")]
    public sealed partial class MYio : Entity {
        
        private string _contract;
        
        private string _count_qua;
        
        private string _count_wei;
        
        private string _dt;
        
        private string _in_num;
        
        private string _in_qua;
        
        private string _in_wei;
        
        private string _out_num;
        
        private string _out_qua;
        
        private string _out_wei;
        
        private string _proname;
        
        private int _row_num;
        
        private string _sno;
        
        private string _sum;
        
        public MYio() {
            this.OnCreated();
        }
        
        [DataMemberAttribute()]
        public string contract {
            get {
                return this._contract;
            }
            set {
                if ((this._contract != value)) {
                    this.OncontractChanging(value);
                    this.RaiseDataMemberChanging("contract");
                    this.ValidateProperty("contract", value);
                    this._contract = value;
                    this.RaiseDataMemberChanged("contract");
                    this.OncontractChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public string count_qua {
            get {
                return this._count_qua;
            }
            set {
                if ((this._count_qua != value)) {
                    this.Oncount_quaChanging(value);
                    this.RaiseDataMemberChanging("count_qua");
                    this.ValidateProperty("count_qua", value);
                    this._count_qua = value;
                    this.RaiseDataMemberChanged("count_qua");
                    this.Oncount_quaChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public string count_wei {
            get {
                return this._count_wei;
            }
            set {
                if ((this._count_wei != value)) {
                    this.Oncount_weiChanging(value);
                    this.RaiseDataMemberChanging("count_wei");
                    this.ValidateProperty("count_wei", value);
                    this._count_wei = value;
                    this.RaiseDataMemberChanged("count_wei");
                    this.Oncount_weiChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public string dt {
            get {
                return this._dt;
            }
            set {
                if ((this._dt != value)) {
                    this.OndtChanging(value);
                    this.RaiseDataMemberChanging("dt");
                    this.ValidateProperty("dt", value);
                    this._dt = value;
                    this.RaiseDataMemberChanged("dt");
                    this.OndtChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public string in_num {
            get {
                return this._in_num;
            }
            set {
                if ((this._in_num != value)) {
                    this.Onin_numChanging(value);
                    this.RaiseDataMemberChanging("in_num");
                    this.ValidateProperty("in_num", value);
                    this._in_num = value;
                    this.RaiseDataMemberChanged("in_num");
                    this.Onin_numChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public string in_qua {
            get {
                return this._in_qua;
            }
            set {
                if ((this._in_qua != value)) {
                    this.Onin_quaChanging(value);
                    this.RaiseDataMemberChanging("in_qua");
                    this.ValidateProperty("in_qua", value);
                    this._in_qua = value;
                    this.RaiseDataMemberChanged("in_qua");
                    this.Onin_quaChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public string in_wei {
            get {
                return this._in_wei;
            }
            set {
                if ((this._in_wei != value)) {
                    this.Onin_weiChanging(value);
                    this.RaiseDataMemberChanging("in_wei");
                    this.ValidateProperty("in_wei", value);
                    this._in_wei = value;
                    this.RaiseDataMemberChanged("in_wei");
                    this.Onin_weiChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public string out_num {
            get {
                return this._out_num;
            }
            set {
                if ((this._out_num != value)) {
                    this.Onout_numChanging(value);
                    this.RaiseDataMemberChanging("out_num");
                    this.ValidateProperty("out_num", value);
                    this._out_num = value;
                    this.RaiseDataMemberChanged("out_num");
                    this.Onout_numChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public string out_qua {
            get {
                return this._out_qua;
            }
            set {
                if ((this._out_qua != value)) {
                    this.Onout_quaChanging(value);
                    this.RaiseDataMemberChanging("out_qua");
                    this.ValidateProperty("out_qua", value);
                    this._out_qua = value;
                    this.RaiseDataMemberChanged("out_qua");
                    this.Onout_quaChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public string out_wei {
            get {
                return this._out_wei;
            }
            set {
                if ((this._out_wei != value)) {
                    this.Onout_weiChanging(value);
                    this.RaiseDataMemberChanging("out_wei");
                    this.ValidateProperty("out_wei", value);
                    this._out_wei = value;
                    this.RaiseDataMemberChanged("out_wei");
                    this.Onout_weiChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public string proname {
            get {
                return this._proname;
            }
            set {
                if ((this._proname != value)) {
                    this.OnpronameChanging(value);
                    this.RaiseDataMemberChanging("proname");
                    this.ValidateProperty("proname", value);
                    this._proname = value;
                    this.RaiseDataMemberChanged("proname");
                    this.OnpronameChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        [KeyAttribute()]
        [EditableAttribute(false, AllowInitialValue=true)]
        [RoundtripOriginalAttribute()]
        public int row_num {
            get {
                return this._row_num;
            }
            set {
                if ((this._row_num != value)) {
                    this.Onrow_numChanging(value);
                    this.ValidateProperty("row_num", value);
                    this._row_num = value;
                    this.RaisePropertyChanged("row_num");
                    this.Onrow_numChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public string sno {
            get {
                return this._sno;
            }
            set {
                if ((this._sno != value)) {
                    this.OnsnoChanging(value);
                    this.RaiseDataMemberChanging("sno");
                    this.ValidateProperty("sno", value);
                    this._sno = value;
                    this.RaiseDataMemberChanged("sno");
                    this.OnsnoChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public string sum {
            get {
                return this._sum;
            }
            set {
                if ((this._sum != value)) {
                    this.OnsumChanging(value);
                    this.RaiseDataMemberChanging("sum");
                    this.ValidateProperty("sum", value);
                    this._sum = value;
                    this.RaiseDataMemberChanged("sum");
                    this.OnsumChanged();
                }
            }
        }
        
        public override object GetIdentity() {
            return this._row_num;
        }
        
        partial void OnCreated();
        
        partial void OncontractChanged();
        
        partial void OncontractChanging(string value);
        
        partial void Oncount_quaChanged();
        
        partial void Oncount_quaChanging(string value);
        
        partial void Oncount_weiChanged();
        
        partial void Oncount_weiChanging(string value);
        
        partial void OndtChanged();
        
        partial void OndtChanging(string value);
        
        partial void Onin_numChanged();
        
        partial void Onin_numChanging(string value);
        
        partial void Onin_quaChanged();
        
        partial void Onin_quaChanging(string value);
        
        partial void Onin_weiChanged();
        
        partial void Onin_weiChanging(string value);
        
        partial void Onout_numChanged();
        
        partial void Onout_numChanging(string value);
        
        partial void Onout_quaChanged();
        
        partial void Onout_quaChanging(string value);
        
        partial void Onout_weiChanged();
        
        partial void Onout_weiChanging(string value);
        
        partial void OnpronameChanged();
        
        partial void OnpronameChanging(string value);
        
        partial void Onrow_numChanged();
        
        partial void Onrow_numChanging(int value);
        
        partial void OnsnoChanged();
        
        partial void OnsnoChanging(string value);
        
        partial void OnsumChanged();
        
        partial void OnsumChanging(string value);
    }
    
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://schemas.datacontract.org/2004/07/Materials.Web")]
    public sealed partial class MyOUT : Entity {
        
        private string _contract;
        
        private System.DateTime _dt;
        
        private int _id;
        
        private string _num;
        
        private string _pm;
        
        private string _proname;
        
        private string _quantity;
        
        private string _remark;
        
        private string _unit;
        
        private string _weight;
        
        public MyOUT() {
            this.OnCreated();
        }
        
        [DataMemberAttribute()]
        public string contract {
            get {
                return this._contract;
            }
            set {
                if ((this._contract != value)) {
                    this.OncontractChanging(value);
                    this.RaiseDataMemberChanging("contract");
                    this.ValidateProperty("contract", value);
                    this._contract = value;
                    this.RaiseDataMemberChanged("contract");
                    this.OncontractChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public System.DateTime dt {
            get {
                return this._dt;
            }
            set {
                if ((this._dt != value)) {
                    this.OndtChanging(value);
                    this.RaiseDataMemberChanging("dt");
                    this.ValidateProperty("dt", value);
                    this._dt = value;
                    this.RaiseDataMemberChanged("dt");
                    this.OndtChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        [KeyAttribute()]
        [RoundtripOriginalAttribute()]
        [EditableAttribute(false, AllowInitialValue=true)]
        public int id {
            get {
                return this._id;
            }
            set {
                if ((this._id != value)) {
                    this.OnidChanging(value);
                    this.ValidateProperty("id", value);
                    this._id = value;
                    this.RaisePropertyChanged("id");
                    this.OnidChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public string num {
            get {
                return this._num;
            }
            set {
                if ((this._num != value)) {
                    this.OnnumChanging(value);
                    this.RaiseDataMemberChanging("num");
                    this.ValidateProperty("num", value);
                    this._num = value;
                    this.RaiseDataMemberChanged("num");
                    this.OnnumChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public string pm {
            get {
                return this._pm;
            }
            set {
                if ((this._pm != value)) {
                    this.OnpmChanging(value);
                    this.RaiseDataMemberChanging("pm");
                    this.ValidateProperty("pm", value);
                    this._pm = value;
                    this.RaiseDataMemberChanged("pm");
                    this.OnpmChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public string proname {
            get {
                return this._proname;
            }
            set {
                if ((this._proname != value)) {
                    this.OnpronameChanging(value);
                    this.RaiseDataMemberChanging("proname");
                    this.ValidateProperty("proname", value);
                    this._proname = value;
                    this.RaiseDataMemberChanged("proname");
                    this.OnpronameChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public string quantity {
            get {
                return this._quantity;
            }
            set {
                if ((this._quantity != value)) {
                    this.OnquantityChanging(value);
                    this.RaiseDataMemberChanging("quantity");
                    this.ValidateProperty("quantity", value);
                    this._quantity = value;
                    this.RaiseDataMemberChanged("quantity");
                    this.OnquantityChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public string remark {
            get {
                return this._remark;
            }
            set {
                if ((this._remark != value)) {
                    this.OnremarkChanging(value);
                    this.RaiseDataMemberChanging("remark");
                    this.ValidateProperty("remark", value);
                    this._remark = value;
                    this.RaiseDataMemberChanged("remark");
                    this.OnremarkChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public string unit {
            get {
                return this._unit;
            }
            set {
                if ((this._unit != value)) {
                    this.OnunitChanging(value);
                    this.RaiseDataMemberChanging("unit");
                    this.ValidateProperty("unit", value);
                    this._unit = value;
                    this.RaiseDataMemberChanged("unit");
                    this.OnunitChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public string weight {
            get {
                return this._weight;
            }
            set {
                if ((this._weight != value)) {
                    this.OnweightChanging(value);
                    this.RaiseDataMemberChanging("weight");
                    this.ValidateProperty("weight", value);
                    this._weight = value;
                    this.RaiseDataMemberChanged("weight");
                    this.OnweightChanged();
                }
            }
        }
        
        public override object GetIdentity() {
            return this._id;
        }
        
        partial void OnCreated();
        
        partial void OncontractChanged();
        
        partial void OncontractChanging(string value);
        
        partial void OndtChanged();
        
        partial void OndtChanging(System.DateTime value);
        
        partial void OnidChanged();
        
        partial void OnidChanging(int value);
        
        partial void OnnumChanged();
        
        partial void OnnumChanging(string value);
        
        partial void OnpmChanged();
        
        partial void OnpmChanging(string value);
        
        partial void OnpronameChanged();
        
        partial void OnpronameChanging(string value);
        
        partial void OnquantityChanged();
        
        partial void OnquantityChanging(string value);
        
        partial void OnremarkChanged();
        
        partial void OnremarkChanging(string value);
        
        partial void OnunitChanged();
        
        partial void OnunitChanging(string value);
        
        partial void OnweightChanged();
        
        partial void OnweightChanging(string value);
    }
    
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://schemas.datacontract.org/2004/07/Materials.Web")]
    public sealed partial class outstock : Entity {
        
        private string _contract;
        
        private System.Nullable<System.DateTime> _dt;
        
        private int _id;
        
        private string _num;
        
        private string _pm;
        
        private string _proname;
        
        private System.Nullable<decimal> _quantity;
        
        private string _qunit;
        
        private string _remark;
        
        private string _summary;
        
        private System.Nullable<decimal> _weight;
        
        private string _wunit;
        
        public outstock() {
            this.OnCreated();
        }
        
        [DataMemberAttribute()]
        [StringLengthAttribute(1000)]
        public string contract {
            get {
                return this._contract;
            }
            set {
                if ((this._contract != value)) {
                    this.OncontractChanging(value);
                    this.RaiseDataMemberChanging("contract");
                    this.ValidateProperty("contract", value);
                    this._contract = value;
                    this.RaiseDataMemberChanged("contract");
                    this.OncontractChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public System.Nullable<System.DateTime> dt {
            get {
                return this._dt;
            }
            set {
                if ((this._dt != value)) {
                    this.OndtChanging(value);
                    this.RaiseDataMemberChanging("dt");
                    this.ValidateProperty("dt", value);
                    this._dt = value;
                    this.RaiseDataMemberChanged("dt");
                    this.OndtChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        [KeyAttribute()]
        [EditableAttribute(false, AllowInitialValue=true)]
        [RoundtripOriginalAttribute()]
        public int id {
            get {
                return this._id;
            }
            set {
                if ((this._id != value)) {
                    this.OnidChanging(value);
                    this.ValidateProperty("id", value);
                    this._id = value;
                    this.RaisePropertyChanged("id");
                    this.OnidChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        [StringLengthAttribute(1000)]
        public string num {
            get {
                return this._num;
            }
            set {
                if ((this._num != value)) {
                    this.OnnumChanging(value);
                    this.RaiseDataMemberChanging("num");
                    this.ValidateProperty("num", value);
                    this._num = value;
                    this.RaiseDataMemberChanged("num");
                    this.OnnumChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        [StringLengthAttribute(100)]
        public string pm {
            get {
                return this._pm;
            }
            set {
                if ((this._pm != value)) {
                    this.OnpmChanging(value);
                    this.RaiseDataMemberChanging("pm");
                    this.ValidateProperty("pm", value);
                    this._pm = value;
                    this.RaiseDataMemberChanged("pm");
                    this.OnpmChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        [StringLengthAttribute(1000)]
        public string proname {
            get {
                return this._proname;
            }
            set {
                if ((this._proname != value)) {
                    this.OnpronameChanging(value);
                    this.RaiseDataMemberChanging("proname");
                    this.ValidateProperty("proname", value);
                    this._proname = value;
                    this.RaiseDataMemberChanged("proname");
                    this.OnpronameChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public System.Nullable<decimal> quantity {
            get {
                return this._quantity;
            }
            set {
                if ((this._quantity != value)) {
                    this.OnquantityChanging(value);
                    this.RaiseDataMemberChanging("quantity");
                    this.ValidateProperty("quantity", value);
                    this._quantity = value;
                    this.RaiseDataMemberChanged("quantity");
                    this.OnquantityChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        [StringLengthAttribute(100)]
        public string qunit {
            get {
                return this._qunit;
            }
            set {
                if ((this._qunit != value)) {
                    this.OnqunitChanging(value);
                    this.RaiseDataMemberChanging("qunit");
                    this.ValidateProperty("qunit", value);
                    this._qunit = value;
                    this.RaiseDataMemberChanged("qunit");
                    this.OnqunitChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        [StringLengthAttribute(1000)]
        public string remark {
            get {
                return this._remark;
            }
            set {
                if ((this._remark != value)) {
                    this.OnremarkChanging(value);
                    this.RaiseDataMemberChanging("remark");
                    this.ValidateProperty("remark", value);
                    this._remark = value;
                    this.RaiseDataMemberChanged("remark");
                    this.OnremarkChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        [StringLengthAttribute(1000)]
        public string summary {
            get {
                return this._summary;
            }
            set {
                if ((this._summary != value)) {
                    this.OnsummaryChanging(value);
                    this.RaiseDataMemberChanging("summary");
                    this.ValidateProperty("summary", value);
                    this._summary = value;
                    this.RaiseDataMemberChanged("summary");
                    this.OnsummaryChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        public System.Nullable<decimal> weight {
            get {
                return this._weight;
            }
            set {
                if ((this._weight != value)) {
                    this.OnweightChanging(value);
                    this.RaiseDataMemberChanging("weight");
                    this.ValidateProperty("weight", value);
                    this._weight = value;
                    this.RaiseDataMemberChanged("weight");
                    this.OnweightChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        [StringLengthAttribute(100)]
        public string wunit {
            get {
                return this._wunit;
            }
            set {
                if ((this._wunit != value)) {
                    this.OnwunitChanging(value);
                    this.RaiseDataMemberChanging("wunit");
                    this.ValidateProperty("wunit", value);
                    this._wunit = value;
                    this.RaiseDataMemberChanged("wunit");
                    this.OnwunitChanged();
                }
            }
        }
        
        public override object GetIdentity() {
            return this._id;
        }
        
        partial void OnCreated();
        
        partial void OncontractChanged();
        
        partial void OncontractChanging(string value);
        
        partial void OndtChanged();
        
        partial void OndtChanging(System.Nullable<System.DateTime> value);
        
        partial void OnidChanged();
        
        partial void OnidChanging(int value);
        
        partial void OnnumChanged();
        
        partial void OnnumChanging(string value);
        
        partial void OnpmChanged();
        
        partial void OnpmChanging(string value);
        
        partial void OnpronameChanged();
        
        partial void OnpronameChanging(string value);
        
        partial void OnquantityChanged();
        
        partial void OnquantityChanging(System.Nullable<decimal> value);
        
        partial void OnqunitChanged();
        
        partial void OnqunitChanging(string value);
        
        partial void OnremarkChanged();
        
        partial void OnremarkChanging(string value);
        
        partial void OnsummaryChanged();
        
        partial void OnsummaryChanging(string value);
        
        partial void OnweightChanged();
        
        partial void OnweightChanging(System.Nullable<decimal> value);
        
        partial void OnwunitChanged();
        
        partial void OnwunitChanging(string value);
    }
    
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://schemas.datacontract.org/2004/07/Materials.Web")]
    public sealed partial class products : Entity {
        
        private int _id;
        
        private string _proname;
        
        private string _qunit;
        
        private string _wunit;
        
        public products() {
            this.OnCreated();
        }
        
        [DataMemberAttribute()]
        [KeyAttribute()]
        [EditableAttribute(false, AllowInitialValue=true)]
        [RoundtripOriginalAttribute()]
        public int ID {
            get {
                return this._id;
            }
            set {
                if ((this._id != value)) {
                    this.OnIDChanging(value);
                    this.ValidateProperty("ID", value);
                    this._id = value;
                    this.RaisePropertyChanged("ID");
                    this.OnIDChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        [StringLengthAttribute(1000)]
        public string proname {
            get {
                return this._proname;
            }
            set {
                if ((this._proname != value)) {
                    this.OnpronameChanging(value);
                    this.RaiseDataMemberChanging("proname");
                    this.ValidateProperty("proname", value);
                    this._proname = value;
                    this.RaiseDataMemberChanged("proname");
                    this.OnpronameChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        [StringLengthAttribute(100)]
        public string qunit {
            get {
                return this._qunit;
            }
            set {
                if ((this._qunit != value)) {
                    this.OnqunitChanging(value);
                    this.RaiseDataMemberChanging("qunit");
                    this.ValidateProperty("qunit", value);
                    this._qunit = value;
                    this.RaiseDataMemberChanged("qunit");
                    this.OnqunitChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        [StringLengthAttribute(100)]
        public string wunit {
            get {
                return this._wunit;
            }
            set {
                if ((this._wunit != value)) {
                    this.OnwunitChanging(value);
                    this.RaiseDataMemberChanging("wunit");
                    this.ValidateProperty("wunit", value);
                    this._wunit = value;
                    this.RaiseDataMemberChanged("wunit");
                    this.OnwunitChanged();
                }
            }
        }
        
        public override object GetIdentity() {
            return this._id;
        }
        
        partial void OnCreated();
        
        partial void OnIDChanged();
        
        partial void OnIDChanging(int value);
        
        partial void OnpronameChanged();
        
        partial void OnpronameChanging(string value);
        
        partial void OnqunitChanged();
        
        partial void OnqunitChanging(string value);
        
        partial void OnwunitChanged();
        
        partial void OnwunitChanging(string value);
    }
    
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://schemas.datacontract.org/2004/07/Materials.Web")]
    public sealed partial class users : Entity {
        
        private string _password;
        
        private string _remark;
        
        private string _userid;
        
        private string _username;
        
        public users() {
            this.OnCreated();
        }
        
        [DataMemberAttribute()]
        [StringLengthAttribute(50)]
        public string password {
            get {
                return this._password;
            }
            set {
                if ((this._password != value)) {
                    this.OnpasswordChanging(value);
                    this.RaiseDataMemberChanging("password");
                    this.ValidateProperty("password", value);
                    this._password = value;
                    this.RaiseDataMemberChanged("password");
                    this.OnpasswordChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        [StringLengthAttribute(1000)]
        public string remark {
            get {
                return this._remark;
            }
            set {
                if ((this._remark != value)) {
                    this.OnremarkChanging(value);
                    this.RaiseDataMemberChanging("remark");
                    this.ValidateProperty("remark", value);
                    this._remark = value;
                    this.RaiseDataMemberChanged("remark");
                    this.OnremarkChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        [KeyAttribute()]
        [RoundtripOriginalAttribute()]
        [RequiredAttribute()]
        [EditableAttribute(false, AllowInitialValue=true)]
        [StringLengthAttribute(50)]
        public string userid {
            get {
                return this._userid;
            }
            set {
                if ((this._userid != value)) {
                    this.OnuseridChanging(value);
                    this.ValidateProperty("userid", value);
                    this._userid = value;
                    this.RaisePropertyChanged("userid");
                    this.OnuseridChanged();
                }
            }
        }
        
        [DataMemberAttribute()]
        [StringLengthAttribute(50)]
        public string username {
            get {
                return this._username;
            }
            set {
                if ((this._username != value)) {
                    this.OnusernameChanging(value);
                    this.RaiseDataMemberChanging("username");
                    this.ValidateProperty("username", value);
                    this._username = value;
                    this.RaiseDataMemberChanged("username");
                    this.OnusernameChanged();
                }
            }
        }
        
        public override object GetIdentity() {
            return this._userid;
        }
        
        partial void OnCreated();
        
        partial void OnpasswordChanged();
        
        partial void OnpasswordChanging(string value);
        
        partial void OnremarkChanged();
        
        partial void OnremarkChanging(string value);
        
        partial void OnuseridChanged();
        
        partial void OnuseridChanging(string value);
        
        partial void OnusernameChanged();
        
        partial void OnusernameChanging(string value);
    }
}
