namespace MapAPI.MapLinkAddressFinder {
    
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class findPOIRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="findPOI", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkAddressFinder.findPOIRequestBody Body;
        
        public findPOIRequest() {
        }
        
        public findPOIRequest(MapAPI.MapLinkAddressFinder.findPOIRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class findPOIRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public string name;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public MapAPI.MapLinkAddressFinder.City city;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=2)]
        public MapAPI.MapLinkAddressFinder.ResultRange resultRange;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=3)]
        public string token;
        
        public findPOIRequestBody() {
        }
        
        public findPOIRequestBody(string name, MapAPI.MapLinkAddressFinder.City city, MapAPI.MapLinkAddressFinder.ResultRange resultRange, string token) {
            this.name = name;
            this.city = city;
            this.resultRange = resultRange;
            this.token = token;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class findPOIResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="findPOIResponse", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkAddressFinder.findPOIResponseBody Body;
        
        public findPOIResponse() {
        }
        
        public findPOIResponse(MapAPI.MapLinkAddressFinder.findPOIResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class findPOIResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public MapAPI.MapLinkAddressFinder.POIInfo findPOIResult;
        
        public findPOIResponseBody() {
        }
        
        public findPOIResponseBody(MapAPI.MapLinkAddressFinder.POIInfo findPOIResult) {
            this.findPOIResult = findPOIResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public partial class findPOICompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        
        private object[] results;
        
        public findPOICompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            this.results = results;
        }
        
        public MapAPI.MapLinkAddressFinder.POIInfo Result {
            get {
                base.RaiseExceptionIfNecessary();
                return ((MapAPI.MapLinkAddressFinder.POIInfo)(this.results[0]));
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class findAddressRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="findAddress", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkAddressFinder.findAddressRequestBody Body;
        
        public findAddressRequest() {
        }
        
        public findAddressRequest(MapAPI.MapLinkAddressFinder.findAddressRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class findAddressRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public MapAPI.MapLinkAddressFinder.Address address;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public MapAPI.MapLinkAddressFinder.AddressOptions ao;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=2)]
        public string token;
        
        public findAddressRequestBody() {
        }
        
        public findAddressRequestBody(MapAPI.MapLinkAddressFinder.Address address, MapAPI.MapLinkAddressFinder.AddressOptions ao, string token) {
            this.address = address;
            this.ao = ao;
            this.token = token;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class findAddressResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="findAddressResponse", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkAddressFinder.findAddressResponseBody Body;
        
        public findAddressResponse() {
        }
        
        public findAddressResponse(MapAPI.MapLinkAddressFinder.findAddressResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class findAddressResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public MapAPI.MapLinkAddressFinder.AddressInfo findAddressResult;
        
        public findAddressResponseBody() {
        }
        
        public findAddressResponseBody(MapAPI.MapLinkAddressFinder.AddressInfo findAddressResult) {
            this.findAddressResult = findAddressResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public partial class findAddressCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        
        private object[] results;
        
        public findAddressCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            this.results = results;
        }
        
        public MapAPI.MapLinkAddressFinder.AddressInfo Result {
            get {
                base.RaiseExceptionIfNecessary();
                return ((MapAPI.MapLinkAddressFinder.AddressInfo)(this.results[0]));
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class findRoadRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="findRoad", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkAddressFinder.findRoadRequestBody Body;
        
        public findRoadRequest() {
        }
        
        public findRoadRequest(MapAPI.MapLinkAddressFinder.findRoadRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class findRoadRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public MapAPI.MapLinkAddressFinder.Road road;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string token;
        
        public findRoadRequestBody() {
        }
        
        public findRoadRequestBody(MapAPI.MapLinkAddressFinder.Road road, string token) {
            this.road = road;
            this.token = token;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class findRoadResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="findRoadResponse", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkAddressFinder.findRoadResponseBody Body;
        
        public findRoadResponse() {
        }
        
        public findRoadResponse(MapAPI.MapLinkAddressFinder.findRoadResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class findRoadResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public MapAPI.MapLinkAddressFinder.RoadInfo findRoadResult;
        
        public findRoadResponseBody() {
        }
        
        public findRoadResponseBody(MapAPI.MapLinkAddressFinder.RoadInfo findRoadResult) {
            this.findRoadResult = findRoadResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public partial class findRoadCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        
        private object[] results;
        
        public findRoadCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            this.results = results;
        }
        
        public MapAPI.MapLinkAddressFinder.RoadInfo Result {
            get {
                base.RaiseExceptionIfNecessary();
                return ((MapAPI.MapLinkAddressFinder.RoadInfo)(this.results[0]));
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class findDistrictRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="findDistrict", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkAddressFinder.findDistrictRequestBody Body;
        
        public findDistrictRequest() {
        }
        
        public findDistrictRequest(MapAPI.MapLinkAddressFinder.findDistrictRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class findDistrictRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public MapAPI.MapLinkAddressFinder.District district;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public MapAPI.MapLinkAddressFinder.ResultRange rr;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=2)]
        public string token;
        
        public findDistrictRequestBody() {
        }
        
        public findDistrictRequestBody(MapAPI.MapLinkAddressFinder.District district, MapAPI.MapLinkAddressFinder.ResultRange rr, string token) {
            this.district = district;
            this.rr = rr;
            this.token = token;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class findDistrictResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="findDistrictResponse", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkAddressFinder.findDistrictResponseBody Body;
        
        public findDistrictResponse() {
        }
        
        public findDistrictResponse(MapAPI.MapLinkAddressFinder.findDistrictResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class findDistrictResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public MapAPI.MapLinkAddressFinder.DistrictInfo findDistrictResult;
        
        public findDistrictResponseBody() {
        }
        
        public findDistrictResponseBody(MapAPI.MapLinkAddressFinder.DistrictInfo findDistrictResult) {
            this.findDistrictResult = findDistrictResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public partial class findDistrictCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        
        private object[] results;
        
        public findDistrictCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            this.results = results;
        }
        
        public MapAPI.MapLinkAddressFinder.DistrictInfo Result {
            get {
                base.RaiseExceptionIfNecessary();
                return ((MapAPI.MapLinkAddressFinder.DistrictInfo)(this.results[0]));
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class getAddressRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="getAddress", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkAddressFinder.getAddressRequestBody Body;
        
        public getAddressRequest() {
        }
        
        public getAddressRequest(MapAPI.MapLinkAddressFinder.getAddressRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class getAddressRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public MapAPI.MapLinkAddressFinder.Point point;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string token;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=2)]
        public double tolerance;
        
        public getAddressRequestBody() {
        }
        
        public getAddressRequestBody(MapAPI.MapLinkAddressFinder.Point point, string token, double tolerance) {
            this.point = point;
            this.token = token;
            this.tolerance = tolerance;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class getAddressResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="getAddressResponse", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkAddressFinder.getAddressResponseBody Body;
        
        public getAddressResponse() {
        }
        
        public getAddressResponse(MapAPI.MapLinkAddressFinder.getAddressResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class getAddressResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public MapAPI.MapLinkAddressFinder.AddressLocation getAddressResult;
        
        public getAddressResponseBody() {
        }
        
        public getAddressResponseBody(MapAPI.MapLinkAddressFinder.AddressLocation getAddressResult) {
            this.getAddressResult = getAddressResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public partial class getAddressCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        
        private object[] results;
        
        public getAddressCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            this.results = results;
        }
        
        public MapAPI.MapLinkAddressFinder.AddressLocation Result {
            get {
                base.RaiseExceptionIfNecessary();
                return ((MapAPI.MapLinkAddressFinder.AddressLocation)(this.results[0]));
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class getXYRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="getXY", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkAddressFinder.getXYRequestBody Body;
        
        public getXYRequest() {
        }
        
        public getXYRequest(MapAPI.MapLinkAddressFinder.getXYRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class getXYRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public MapAPI.MapLinkAddressFinder.Address address;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string token;
        
        public getXYRequestBody() {
        }
        
        public getXYRequestBody(MapAPI.MapLinkAddressFinder.Address address, string token) {
            this.address = address;
            this.token = token;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class getXYResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="getXYResponse", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkAddressFinder.getXYResponseBody Body;
        
        public getXYResponse() {
        }
        
        public getXYResponse(MapAPI.MapLinkAddressFinder.getXYResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class getXYResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public MapAPI.MapLinkAddressFinder.Point getXYResult;
        
        public getXYResponseBody() {
        }
        
        public getXYResponseBody(MapAPI.MapLinkAddressFinder.Point getXYResult) {
            this.getXYResult = getXYResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public partial class getXYCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        
        private object[] results;
        
        public getXYCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            this.results = results;
        }
        
        public MapAPI.MapLinkAddressFinder.Point Result {
            get {
                base.RaiseExceptionIfNecessary();
                return ((MapAPI.MapLinkAddressFinder.Point)(this.results[0]));
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class getRoadXYRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="getRoadXY", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkAddressFinder.getRoadXYRequestBody Body;
        
        public getRoadXYRequest() {
        }
        
        public getRoadXYRequest(MapAPI.MapLinkAddressFinder.getRoadXYRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class getRoadXYRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public MapAPI.MapLinkAddressFinder.Road road;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string token;
        
        public getRoadXYRequestBody() {
        }
        
        public getRoadXYRequestBody(MapAPI.MapLinkAddressFinder.Road road, string token) {
            this.road = road;
            this.token = token;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class getRoadXYResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="getRoadXYResponse", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkAddressFinder.getRoadXYResponseBody Body;
        
        public getRoadXYResponse() {
        }
        
        public getRoadXYResponse(MapAPI.MapLinkAddressFinder.getRoadXYResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class getRoadXYResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public MapAPI.MapLinkAddressFinder.Point getRoadXYResult;
        
        public getRoadXYResponseBody() {
        }
        
        public getRoadXYResponseBody(MapAPI.MapLinkAddressFinder.Point getRoadXYResult) {
            this.getRoadXYResult = getRoadXYResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public partial class getRoadXYCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        
        private object[] results;
        
        public getRoadXYCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            this.results = results;
        }
        
        public MapAPI.MapLinkAddressFinder.Point Result {
            get {
                base.RaiseExceptionIfNecessary();
                return ((MapAPI.MapLinkAddressFinder.Point)(this.results[0]));
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class getXYRadiusWithMapRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="getXYRadiusWithMap", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkAddressFinder.getXYRadiusWithMapRequestBody Body;
        
        public getXYRadiusWithMapRequest() {
        }
        
        public getXYRadiusWithMapRequest(MapAPI.MapLinkAddressFinder.getXYRadiusWithMapRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class getXYRadiusWithMapRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public MapAPI.MapLinkAddressFinder.Address address;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public MapAPI.MapLinkAddressFinder.MapOptions mo;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=2)]
        public int radius;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=3)]
        public string token;
        
        public getXYRadiusWithMapRequestBody() {
        }
        
        public getXYRadiusWithMapRequestBody(MapAPI.MapLinkAddressFinder.Address address, MapAPI.MapLinkAddressFinder.MapOptions mo, int radius, string token) {
            this.address = address;
            this.mo = mo;
            this.radius = radius;
            this.token = token;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class getXYRadiusWithMapResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="getXYRadiusWithMapResponse", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkAddressFinder.getXYRadiusWithMapResponseBody Body;
        
        public getXYRadiusWithMapResponse() {
        }
        
        public getXYRadiusWithMapResponse(MapAPI.MapLinkAddressFinder.getXYRadiusWithMapResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class getXYRadiusWithMapResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public MapAPI.MapLinkAddressFinder.MapInfo getXYRadiusWithMapResult;
        
        public getXYRadiusWithMapResponseBody() {
        }
        
        public getXYRadiusWithMapResponseBody(MapAPI.MapLinkAddressFinder.MapInfo getXYRadiusWithMapResult) {
            this.getXYRadiusWithMapResult = getXYRadiusWithMapResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public partial class getXYRadiusWithMapCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        
        private object[] results;
        
        public getXYRadiusWithMapCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            this.results = results;
        }
        
        public MapAPI.MapLinkAddressFinder.MapInfo Result {
            get {
                base.RaiseExceptionIfNecessary();
                return ((MapAPI.MapLinkAddressFinder.MapInfo)(this.results[0]));
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class findCityRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="findCity", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkAddressFinder.findCityRequestBody Body;
        
        public findCityRequest() {
        }
        
        public findCityRequest(MapAPI.MapLinkAddressFinder.findCityRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class findCityRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public MapAPI.MapLinkAddressFinder.City cidade;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public MapAPI.MapLinkAddressFinder.AddressOptions ao;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=2)]
        public string token;
        
        public findCityRequestBody() {
        }
        
        public findCityRequestBody(MapAPI.MapLinkAddressFinder.City cidade, MapAPI.MapLinkAddressFinder.AddressOptions ao, string token) {
            this.cidade = cidade;
            this.ao = ao;
            this.token = token;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class findCityResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="findCityResponse", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkAddressFinder.findCityResponseBody Body;
        
        public findCityResponse() {
        }
        
        public findCityResponse(MapAPI.MapLinkAddressFinder.findCityResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class findCityResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public MapAPI.MapLinkAddressFinder.CityLocationInfo findCityResult;
        
        public findCityResponseBody() {
        }
        
        public findCityResponseBody(MapAPI.MapLinkAddressFinder.CityLocationInfo findCityResult) {
            this.findCityResult = findCityResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public partial class findCityCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        
        private object[] results;
        
        public findCityCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            this.results = results;
        }
        
        public MapAPI.MapLinkAddressFinder.CityLocationInfo Result {
            get {
                base.RaiseExceptionIfNecessary();
                return ((MapAPI.MapLinkAddressFinder.CityLocationInfo)(this.results[0]));
            }
        }
    }
    
}
