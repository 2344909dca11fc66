namespace MapAPI.MapLinkRouteProximity {
    
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class getRouteProximityTotalsRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="getRouteProximityTotals", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkRouteProximity.getRouteProximityTotalsRequestBody Body;
        
        public getRouteProximityTotalsRequest() {
        }
        
        public getRouteProximityTotalsRequest(MapAPI.MapLinkRouteProximity.getRouteProximityTotalsRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class getRouteProximityTotalsRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public MapAPI.MapLinkRouteProximity.RouteProximityOptions ro;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=2)]
        public string token;
        
        public getRouteProximityTotalsRequestBody() {
        }
        
        public getRouteProximityTotalsRequestBody(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token) {
            this.rs = rs;
            this.ro = ro;
            this.token = token;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class getRouteProximityTotalsResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="getRouteProximityTotalsResponse", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkRouteProximity.getRouteProximityTotalsResponseBody Body;
        
        public getRouteProximityTotalsResponse() {
        }
        
        public getRouteProximityTotalsResponse(MapAPI.MapLinkRouteProximity.getRouteProximityTotalsResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class getRouteProximityTotalsResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public MapAPI.MapLinkRouteProximity.RouteTotals getRouteProximityTotalsResult;
        
        public getRouteProximityTotalsResponseBody() {
        }
        
        public getRouteProximityTotalsResponseBody(MapAPI.MapLinkRouteProximity.RouteTotals getRouteProximityTotalsResult) {
            this.getRouteProximityTotalsResult = getRouteProximityTotalsResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public partial class getRouteProximityTotalsCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        
        private object[] results;
        
        public getRouteProximityTotalsCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            this.results = results;
        }
        
        public MapAPI.MapLinkRouteProximity.RouteTotals Result {
            get {
                base.RaiseExceptionIfNecessary();
                return ((MapAPI.MapLinkRouteProximity.RouteTotals)(this.results[0]));
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class GetRouteProximityTotalsBatchRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="GetRouteProximityTotalsBatch", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkRouteProximity.GetRouteProximityTotalsBatchRequestBody Body;
        
        public GetRouteProximityTotalsBatchRequest() {
        }
        
        public GetRouteProximityTotalsBatchRequest(MapAPI.MapLinkRouteProximity.GetRouteProximityTotalsBatchRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class GetRouteProximityTotalsBatchRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteArray> ra;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public MapAPI.MapLinkRouteProximity.RouteProximityOptions ro;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=2)]
        public string token;
        
        public GetRouteProximityTotalsBatchRequestBody() {
        }
        
        public GetRouteProximityTotalsBatchRequestBody(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteArray> ra, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token) {
            this.ra = ra;
            this.ro = ro;
            this.token = token;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class GetRouteProximityTotalsBatchResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="GetRouteProximityTotalsBatchResponse", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkRouteProximity.GetRouteProximityTotalsBatchResponseBody Body;
        
        public GetRouteProximityTotalsBatchResponse() {
        }
        
        public GetRouteProximityTotalsBatchResponse(MapAPI.MapLinkRouteProximity.GetRouteProximityTotalsBatchResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class GetRouteProximityTotalsBatchResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteTotals> GetRouteProximityTotalsBatchResult;
        
        public GetRouteProximityTotalsBatchResponseBody() {
        }
        
        public GetRouteProximityTotalsBatchResponseBody(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteTotals> GetRouteProximityTotalsBatchResult) {
            this.GetRouteProximityTotalsBatchResult = GetRouteProximityTotalsBatchResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public partial class GetRouteProximityTotalsBatchCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        
        private object[] results;
        
        public GetRouteProximityTotalsBatchCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            this.results = results;
        }
        
        public System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteTotals> Result {
            get {
                base.RaiseExceptionIfNecessary();
                return ((System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteTotals>)(this.results[0]));
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class getRouteProximityRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="getRouteProximity", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkRouteProximity.getRouteProximityRequestBody Body;
        
        public getRouteProximityRequest() {
        }
        
        public getRouteProximityRequest(MapAPI.MapLinkRouteProximity.getRouteProximityRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class getRouteProximityRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public MapAPI.MapLinkRouteProximity.RouteProximityOptions ro;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=2)]
        public string token;
        
        public getRouteProximityRequestBody() {
        }
        
        public getRouteProximityRequestBody(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token) {
            this.rs = rs;
            this.ro = ro;
            this.token = token;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class getRouteProximityResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="getRouteProximityResponse", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkRouteProximity.getRouteProximityResponseBody Body;
        
        public getRouteProximityResponse() {
        }
        
        public getRouteProximityResponse(MapAPI.MapLinkRouteProximity.getRouteProximityResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class getRouteProximityResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public MapAPI.MapLinkRouteProximity.RouteProximityInfo getRouteProximityResult;
        
        public getRouteProximityResponseBody() {
        }
        
        public getRouteProximityResponseBody(MapAPI.MapLinkRouteProximity.RouteProximityInfo getRouteProximityResult) {
            this.getRouteProximityResult = getRouteProximityResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public partial class getRouteProximityCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        
        private object[] results;
        
        public getRouteProximityCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            this.results = results;
        }
        
        public MapAPI.MapLinkRouteProximity.RouteProximityInfo Result {
            get {
                base.RaiseExceptionIfNecessary();
                return ((MapAPI.MapLinkRouteProximity.RouteProximityInfo)(this.results[0]));
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class getRouteProximityListRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="getRouteProximityList", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkRouteProximity.getRouteProximityListRequestBody Body;
        
        public getRouteProximityListRequest() {
        }
        
        public getRouteProximityListRequest(MapAPI.MapLinkRouteProximity.getRouteProximityListRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class getRouteProximityListRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public MapAPI.MapLinkRouteProximity.RouteProximityOptions ro;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=2)]
        public string token;
        
        public getRouteProximityListRequestBody() {
        }
        
        public getRouteProximityListRequestBody(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token) {
            this.rs = rs;
            this.ro = ro;
            this.token = token;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class getRouteProximityListResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="getRouteProximityListResponse", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkRouteProximity.getRouteProximityListResponseBody Body;
        
        public getRouteProximityListResponse() {
        }
        
        public getRouteProximityListResponse(MapAPI.MapLinkRouteProximity.getRouteProximityListResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class getRouteProximityListResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.ProximityList> getRouteProximityListResult;
        
        public getRouteProximityListResponseBody() {
        }
        
        public getRouteProximityListResponseBody(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.ProximityList> getRouteProximityListResult) {
            this.getRouteProximityListResult = getRouteProximityListResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public partial class getRouteProximityListCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        
        private object[] results;
        
        public getRouteProximityListCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            this.results = results;
        }
        
        public System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.ProximityList> Result {
            get {
                base.RaiseExceptionIfNecessary();
                return ((System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.ProximityList>)(this.results[0]));
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class getRouteProximitySummaryRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="getRouteProximitySummary", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkRouteProximity.getRouteProximitySummaryRequestBody Body;
        
        public getRouteProximitySummaryRequest() {
        }
        
        public getRouteProximitySummaryRequest(MapAPI.MapLinkRouteProximity.getRouteProximitySummaryRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class getRouteProximitySummaryRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public MapAPI.MapLinkRouteProximity.RouteProximityOptions ro;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=2)]
        public string token;
        
        public getRouteProximitySummaryRequestBody() {
        }
        
        public getRouteProximitySummaryRequestBody(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token) {
            this.rs = rs;
            this.ro = ro;
            this.token = token;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class getRouteProximitySummaryResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="getRouteProximitySummaryResponse", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkRouteProximity.getRouteProximitySummaryResponseBody Body;
        
        public getRouteProximitySummaryResponse() {
        }
        
        public getRouteProximitySummaryResponse(MapAPI.MapLinkRouteProximity.getRouteProximitySummaryResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class getRouteProximitySummaryResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteSummary> getRouteProximitySummaryResult;
        
        public getRouteProximitySummaryResponseBody() {
        }
        
        public getRouteProximitySummaryResponseBody(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteSummary> getRouteProximitySummaryResult) {
            this.getRouteProximitySummaryResult = getRouteProximitySummaryResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public partial class getRouteProximitySummaryCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        
        private object[] results;
        
        public getRouteProximitySummaryCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            this.results = results;
        }
        
        public System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteSummary> Result {
            get {
                base.RaiseExceptionIfNecessary();
                return ((System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteSummary>)(this.results[0]));
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class getRouteProximityDescriptionRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="getRouteProximityDescription", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkRouteProximity.getRouteProximityDescriptionRequestBody Body;
        
        public getRouteProximityDescriptionRequest() {
        }
        
        public getRouteProximityDescriptionRequest(MapAPI.MapLinkRouteProximity.getRouteProximityDescriptionRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class getRouteProximityDescriptionRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public MapAPI.MapLinkRouteProximity.RouteProximityOptions ro;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=2)]
        public string token;
        
        public getRouteProximityDescriptionRequestBody() {
        }
        
        public getRouteProximityDescriptionRequestBody(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token) {
            this.rs = rs;
            this.ro = ro;
            this.token = token;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class getRouteProximityDescriptionResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="getRouteProximityDescriptionResponse", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkRouteProximity.getRouteProximityDescriptionResponseBody Body;
        
        public getRouteProximityDescriptionResponse() {
        }
        
        public getRouteProximityDescriptionResponse(MapAPI.MapLinkRouteProximity.getRouteProximityDescriptionResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class getRouteProximityDescriptionResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.SegmentDescription> getRouteProximityDescriptionResult;
        
        public getRouteProximityDescriptionResponseBody() {
        }
        
        public getRouteProximityDescriptionResponseBody(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.SegmentDescription> getRouteProximityDescriptionResult) {
            this.getRouteProximityDescriptionResult = getRouteProximityDescriptionResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public partial class getRouteProximityDescriptionCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        
        private object[] results;
        
        public getRouteProximityDescriptionCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            this.results = results;
        }
        
        public System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.SegmentDescription> Result {
            get {
                base.RaiseExceptionIfNecessary();
                return ((System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.SegmentDescription>)(this.results[0]));
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class getRouteProximityWithMapRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="getRouteProximityWithMap", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkRouteProximity.getRouteProximityWithMapRequestBody Body;
        
        public getRouteProximityWithMapRequest() {
        }
        
        public getRouteProximityWithMapRequest(MapAPI.MapLinkRouteProximity.getRouteProximityWithMapRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class getRouteProximityWithMapRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public MapAPI.MapLinkRouteProximity.RouteProximityOptions ro;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=2)]
        public MapAPI.MapLinkRouteProximity.MapOptions mo;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=3)]
        public string token;
        
        public getRouteProximityWithMapRequestBody() {
        }
        
        public getRouteProximityWithMapRequestBody(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, MapAPI.MapLinkRouteProximity.MapOptions mo, string token) {
            this.rs = rs;
            this.ro = ro;
            this.mo = mo;
            this.token = token;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class getRouteProximityWithMapResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="getRouteProximityWithMapResponse", Namespace="http://webservices.maplink2.com.br", Order=0)]
        public MapAPI.MapLinkRouteProximity.getRouteProximityWithMapResponseBody Body;
        
        public getRouteProximityWithMapResponse() {
        }
        
        public getRouteProximityWithMapResponse(MapAPI.MapLinkRouteProximity.getRouteProximityWithMapResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://webservices.maplink2.com.br")]
    public partial class getRouteProximityWithMapResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public MapAPI.MapLinkRouteProximity.RouteProximityInfo getRouteProximityWithMapResult;
        
        public getRouteProximityWithMapResponseBody() {
        }
        
        public getRouteProximityWithMapResponseBody(MapAPI.MapLinkRouteProximity.RouteProximityInfo getRouteProximityWithMapResult) {
            this.getRouteProximityWithMapResult = getRouteProximityWithMapResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public partial class getRouteProximityWithMapCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        
        private object[] results;
        
        public getRouteProximityWithMapCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            this.results = results;
        }
        
        public MapAPI.MapLinkRouteProximity.RouteProximityInfo Result {
            get {
                base.RaiseExceptionIfNecessary();
                return ((MapAPI.MapLinkRouteProximity.RouteProximityInfo)(this.results[0]));
            }
        }
    }
    
}
