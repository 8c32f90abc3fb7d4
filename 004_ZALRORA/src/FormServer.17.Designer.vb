Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn2932 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn609 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2933 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2934 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2935 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2936 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2937 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2938 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn610 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2939 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2940 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2941 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2942 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn611 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2943 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2944 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2945 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2946 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2947 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2948 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn612 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2949 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2950 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2951 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2952 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn613 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2953 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2954 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2955 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2956 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2957 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2958 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn614 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2959 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2960 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2961 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2962 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn615 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2963 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2964 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2965 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2966 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2967 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2968 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn616 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2969 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2970 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2971 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2972 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn617 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2973 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2974 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2975 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2976 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2977 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2978 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn618 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2979 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2980 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2981 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2982 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn619 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2983 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2984 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2985 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2986 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2987 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2988 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn620 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2989 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2990 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2991 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2992 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn621 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2993 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2994 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2995 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2996 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2997 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2998 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn622 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2999 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3000 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3001 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3002 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn623 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3003 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3004 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3005 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3006 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3007 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3008 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn624 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3009 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3010 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3011 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3012 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn625 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3013 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3014 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3015 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3016 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3017 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3018 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn626 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3019 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3020 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3021 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3022 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn627 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3023 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3024 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3025 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3026 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3027 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3028 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn628 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3029 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3030 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3031 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3032 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn629 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3033 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3034 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3035 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3036 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3037 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3038 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn630 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3039 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3040 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3041 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3042 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn631 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3043 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3044 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3045 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3046 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3047 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3048 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn632 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3049 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3050 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3051 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3052 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn633 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3053 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3054 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3055 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3056 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3057 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3058 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn634 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3059 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3060 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3061 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3062 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn635 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3063 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3064 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3065 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3066 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3067 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3068 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn636 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3069 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3070 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3071 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3072 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn637 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3073 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3074 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3075 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3076 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3077 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3078 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn638 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3079 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3080 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3081 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3082 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn639 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3083 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3084 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3085 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3086 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3087 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3088 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn640 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3089 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3090 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3091 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3092 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn641 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3093 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3094 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3095 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3096 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3097 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3098 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn642 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3099 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3100 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3101 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3102 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn643 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3103 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3104 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3105 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3106 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3107 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3108 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn644 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3109 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3110 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3111 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3112 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn645 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3113 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3114 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3115 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3116 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3117 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3118 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn646 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3119 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3120 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3121 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3122 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn647 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3123 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3124 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3125 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3126 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3127 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3128 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn648 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3129 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3130 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3131 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3132 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn649 As System.Windows.Forms.DataGridViewCheckBoxColumn

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart19()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridViewTextBoxColumn2932.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2932.Name = "DataGridViewTextBoxColumn2932"
        Me.DataGridViewCheckBoxColumn609.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn609.Name = "DataGridViewCheckBoxColumn609"
        Me.DataGridViewTextBoxColumn2933.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn2933.Name = "DataGridViewTextBoxColumn2933"
        Me.DataGridViewTextBoxColumn2933.Width = 250
        Me.DataGridViewTextBoxColumn2934.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2934.Name = "DataGridViewTextBoxColumn2934"
        Me.DataGridViewTextBoxColumn2934.Width = 150
        Me.DataGridViewTextBoxColumn2935.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn2935.Name = "DataGridViewTextBoxColumn2935"
        Me.DataGridViewTextBoxColumn2935.Width = 150
        Me.DataGridViewTextBoxColumn2936.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2936.Name = "DataGridViewTextBoxColumn2936"
        Me.DataGridViewTextBoxColumn2936.Width = 50
        Me.DataGridViewTextBoxColumn2937.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2937.Name = "DataGridViewTextBoxColumn2937"
        Me.DataGridViewTextBoxColumn2937.Width = 50
        Me.DataGridViewTextBoxColumn2938.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2938.Name = "DataGridViewTextBoxColumn2938"
        Me.DataGridViewTextBoxColumn2938.Width = 50
        Me.DataGridViewCheckBoxColumn610.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn610.Name = "DataGridViewCheckBoxColumn610"
        Me.DataGridViewCheckBoxColumn610.Width = 50
        Me.DataGridViewTextBoxColumn2939.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2939.Name = "DataGridViewTextBoxColumn2939"
        Me.DataGridViewTextBoxColumn2940.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2940.Name = "DataGridViewTextBoxColumn2940"
        Me.DataGridViewTextBoxColumn2941.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2941.Name = "DataGridViewTextBoxColumn2941"
        Me.DataGridViewTextBoxColumn2942.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2942.Name = "DataGridViewTextBoxColumn2942"
        Me.DataGridViewCheckBoxColumn611.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn611.Name = "DataGridViewCheckBoxColumn611"
        Me.DataGridViewTextBoxColumn2943.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn2943.Name = "DataGridViewTextBoxColumn2943"
        Me.DataGridViewTextBoxColumn2943.Width = 250
        Me.DataGridViewTextBoxColumn2944.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2944.Name = "DataGridViewTextBoxColumn2944"
        Me.DataGridViewTextBoxColumn2944.Width = 150
        Me.DataGridViewTextBoxColumn2945.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn2945.Name = "DataGridViewTextBoxColumn2945"
        Me.DataGridViewTextBoxColumn2945.Width = 150
        Me.DataGridViewTextBoxColumn2946.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2946.Name = "DataGridViewTextBoxColumn2946"
        Me.DataGridViewTextBoxColumn2946.Width = 50
        Me.DataGridViewTextBoxColumn2947.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2947.Name = "DataGridViewTextBoxColumn2947"
        Me.DataGridViewTextBoxColumn2947.Width = 50
        Me.DataGridViewTextBoxColumn2948.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2948.Name = "DataGridViewTextBoxColumn2948"
        Me.DataGridViewTextBoxColumn2948.Width = 50
        Me.DataGridViewCheckBoxColumn612.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn612.Name = "DataGridViewCheckBoxColumn612"
        Me.DataGridViewCheckBoxColumn612.Width = 50
        Me.DataGridViewTextBoxColumn2949.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2949.Name = "DataGridViewTextBoxColumn2949"
        Me.DataGridViewTextBoxColumn2950.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2950.Name = "DataGridViewTextBoxColumn2950"
        Me.DataGridViewTextBoxColumn2951.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2951.Name = "DataGridViewTextBoxColumn2951"
        Me.DataGridViewTextBoxColumn2952.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2952.Name = "DataGridViewTextBoxColumn2952"
        Me.DataGridViewCheckBoxColumn613.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn613.Name = "DataGridViewCheckBoxColumn613"
        Me.DataGridViewTextBoxColumn2953.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn2953.Name = "DataGridViewTextBoxColumn2953"
        Me.DataGridViewTextBoxColumn2953.Width = 250
        Me.DataGridViewTextBoxColumn2954.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2954.Name = "DataGridViewTextBoxColumn2954"
        Me.DataGridViewTextBoxColumn2954.Width = 150
        Me.DataGridViewTextBoxColumn2955.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn2955.Name = "DataGridViewTextBoxColumn2955"
        Me.DataGridViewTextBoxColumn2955.Width = 150
        Me.DataGridViewTextBoxColumn2956.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2956.Name = "DataGridViewTextBoxColumn2956"
        Me.DataGridViewTextBoxColumn2956.Width = 50
        Me.DataGridViewTextBoxColumn2957.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2957.Name = "DataGridViewTextBoxColumn2957"
        Me.DataGridViewTextBoxColumn2957.Width = 50
        Me.DataGridViewTextBoxColumn2958.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2958.Name = "DataGridViewTextBoxColumn2958"
        Me.DataGridViewTextBoxColumn2958.Width = 50
        Me.DataGridViewCheckBoxColumn614.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn614.Name = "DataGridViewCheckBoxColumn614"
        Me.DataGridViewCheckBoxColumn614.Width = 50
        Me.DataGridViewTextBoxColumn2959.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2959.Name = "DataGridViewTextBoxColumn2959"
        Me.DataGridViewTextBoxColumn2960.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2960.Name = "DataGridViewTextBoxColumn2960"
        Me.DataGridViewTextBoxColumn2961.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2961.Name = "DataGridViewTextBoxColumn2961"
        Me.DataGridViewTextBoxColumn2962.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2962.Name = "DataGridViewTextBoxColumn2962"
        Me.DataGridViewCheckBoxColumn615.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn615.Name = "DataGridViewCheckBoxColumn615"
        Me.DataGridViewTextBoxColumn2963.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn2963.Name = "DataGridViewTextBoxColumn2963"
        Me.DataGridViewTextBoxColumn2963.Width = 250
        Me.DataGridViewTextBoxColumn2964.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2964.Name = "DataGridViewTextBoxColumn2964"
        Me.DataGridViewTextBoxColumn2964.Width = 150
        Me.DataGridViewTextBoxColumn2965.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn2965.Name = "DataGridViewTextBoxColumn2965"
        Me.DataGridViewTextBoxColumn2965.Width = 150
        Me.DataGridViewTextBoxColumn2966.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2966.Name = "DataGridViewTextBoxColumn2966"
        Me.DataGridViewTextBoxColumn2966.Width = 50
        Me.DataGridViewTextBoxColumn2967.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2967.Name = "DataGridViewTextBoxColumn2967"
        Me.DataGridViewTextBoxColumn2967.Width = 50
        Me.DataGridViewTextBoxColumn2968.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2968.Name = "DataGridViewTextBoxColumn2968"
        Me.DataGridViewTextBoxColumn2968.Width = 50
        Me.DataGridViewCheckBoxColumn616.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn616.Name = "DataGridViewCheckBoxColumn616"
        Me.DataGridViewCheckBoxColumn616.Width = 50
        Me.DataGridViewTextBoxColumn2969.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2969.Name = "DataGridViewTextBoxColumn2969"
        Me.DataGridViewTextBoxColumn2970.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2970.Name = "DataGridViewTextBoxColumn2970"
        Me.DataGridViewTextBoxColumn2971.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2971.Name = "DataGridViewTextBoxColumn2971"
        Me.DataGridViewTextBoxColumn2972.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2972.Name = "DataGridViewTextBoxColumn2972"
        Me.DataGridViewCheckBoxColumn617.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn617.Name = "DataGridViewCheckBoxColumn617"
        Me.DataGridViewTextBoxColumn2973.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn2973.Name = "DataGridViewTextBoxColumn2973"
        Me.DataGridViewTextBoxColumn2973.Width = 250
        Me.DataGridViewTextBoxColumn2974.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2974.Name = "DataGridViewTextBoxColumn2974"
        Me.DataGridViewTextBoxColumn2974.Width = 150
        Me.DataGridViewTextBoxColumn2975.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn2975.Name = "DataGridViewTextBoxColumn2975"
        Me.DataGridViewTextBoxColumn2975.Width = 150
        Me.DataGridViewTextBoxColumn2976.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2976.Name = "DataGridViewTextBoxColumn2976"
        Me.DataGridViewTextBoxColumn2976.Width = 50
        Me.DataGridViewTextBoxColumn2977.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2977.Name = "DataGridViewTextBoxColumn2977"
        Me.DataGridViewTextBoxColumn2977.Width = 50
        Me.DataGridViewTextBoxColumn2978.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2978.Name = "DataGridViewTextBoxColumn2978"
        Me.DataGridViewTextBoxColumn2978.Width = 50
        Me.DataGridViewCheckBoxColumn618.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn618.Name = "DataGridViewCheckBoxColumn618"
        Me.DataGridViewCheckBoxColumn618.Width = 50
        Me.DataGridViewTextBoxColumn2979.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2979.Name = "DataGridViewTextBoxColumn2979"
        Me.DataGridViewTextBoxColumn2980.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2980.Name = "DataGridViewTextBoxColumn2980"
        Me.DataGridViewTextBoxColumn2981.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2981.Name = "DataGridViewTextBoxColumn2981"
        Me.DataGridViewTextBoxColumn2982.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2982.Name = "DataGridViewTextBoxColumn2982"
        Me.DataGridViewCheckBoxColumn619.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn619.Name = "DataGridViewCheckBoxColumn619"
        Me.DataGridViewTextBoxColumn2983.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn2983.Name = "DataGridViewTextBoxColumn2983"
        Me.DataGridViewTextBoxColumn2983.Width = 250
        Me.DataGridViewTextBoxColumn2984.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2984.Name = "DataGridViewTextBoxColumn2984"
        Me.DataGridViewTextBoxColumn2984.Width = 150
        Me.DataGridViewTextBoxColumn2985.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn2985.Name = "DataGridViewTextBoxColumn2985"
        Me.DataGridViewTextBoxColumn2985.Width = 150
        Me.DataGridViewTextBoxColumn2986.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2986.Name = "DataGridViewTextBoxColumn2986"
        Me.DataGridViewTextBoxColumn2986.Width = 50
        Me.DataGridViewTextBoxColumn2987.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2987.Name = "DataGridViewTextBoxColumn2987"
        Me.DataGridViewTextBoxColumn2987.Width = 50
        Me.DataGridViewTextBoxColumn2988.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2988.Name = "DataGridViewTextBoxColumn2988"
        Me.DataGridViewTextBoxColumn2988.Width = 50
        Me.DataGridViewCheckBoxColumn620.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn620.Name = "DataGridViewCheckBoxColumn620"
        Me.DataGridViewCheckBoxColumn620.Width = 50
        Me.DataGridViewTextBoxColumn2989.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2989.Name = "DataGridViewTextBoxColumn2989"
        Me.DataGridViewTextBoxColumn2990.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2990.Name = "DataGridViewTextBoxColumn2990"
        Me.DataGridViewTextBoxColumn2991.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn2991.Name = "DataGridViewTextBoxColumn2991"
        Me.DataGridViewTextBoxColumn2992.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2992.Name = "DataGridViewTextBoxColumn2992"
        Me.DataGridViewCheckBoxColumn621.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn621.Name = "DataGridViewCheckBoxColumn621"
        Me.DataGridViewTextBoxColumn2993.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn2993.Name = "DataGridViewTextBoxColumn2993"
        Me.DataGridViewTextBoxColumn2993.Width = 250
        Me.DataGridViewTextBoxColumn2994.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn2994.Name = "DataGridViewTextBoxColumn2994"
        Me.DataGridViewTextBoxColumn2994.Width = 150
        Me.DataGridViewTextBoxColumn2995.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn2995.Name = "DataGridViewTextBoxColumn2995"
        Me.DataGridViewTextBoxColumn2995.Width = 150
        Me.DataGridViewTextBoxColumn2996.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn2996.Name = "DataGridViewTextBoxColumn2996"
        Me.DataGridViewTextBoxColumn2996.Width = 50
        Me.DataGridViewTextBoxColumn2997.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn2997.Name = "DataGridViewTextBoxColumn2997"
        Me.DataGridViewTextBoxColumn2997.Width = 50
        Me.DataGridViewTextBoxColumn2998.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn2998.Name = "DataGridViewTextBoxColumn2998"
        Me.DataGridViewTextBoxColumn2998.Width = 50
        Me.DataGridViewCheckBoxColumn622.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn622.Name = "DataGridViewCheckBoxColumn622"
        Me.DataGridViewCheckBoxColumn622.Width = 50
        Me.DataGridViewTextBoxColumn2999.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn2999.Name = "DataGridViewTextBoxColumn2999"
        Me.DataGridViewTextBoxColumn3000.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn3000.Name = "DataGridViewTextBoxColumn3000"
        Me.DataGridViewTextBoxColumn3001.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn3001.Name = "DataGridViewTextBoxColumn3001"
        Me.DataGridViewTextBoxColumn3002.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn3002.Name = "DataGridViewTextBoxColumn3002"
        Me.DataGridViewCheckBoxColumn623.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn623.Name = "DataGridViewCheckBoxColumn623"
        Me.DataGridViewTextBoxColumn3003.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn3003.Name = "DataGridViewTextBoxColumn3003"
        Me.DataGridViewTextBoxColumn3003.Width = 250
        Me.DataGridViewTextBoxColumn3004.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn3004.Name = "DataGridViewTextBoxColumn3004"
        Me.DataGridViewTextBoxColumn3004.Width = 150
        Me.DataGridViewTextBoxColumn3005.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn3005.Name = "DataGridViewTextBoxColumn3005"
        Me.DataGridViewTextBoxColumn3005.Width = 150
        Me.DataGridViewTextBoxColumn3006.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn3006.Name = "DataGridViewTextBoxColumn3006"
        Me.DataGridViewTextBoxColumn3006.Width = 50
        Me.DataGridViewTextBoxColumn3007.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn3007.Name = "DataGridViewTextBoxColumn3007"
        Me.DataGridViewTextBoxColumn3007.Width = 50
        Me.DataGridViewTextBoxColumn3008.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn3008.Name = "DataGridViewTextBoxColumn3008"
        Me.DataGridViewTextBoxColumn3008.Width = 50
        Me.DataGridViewCheckBoxColumn624.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn624.Name = "DataGridViewCheckBoxColumn624"
        Me.DataGridViewCheckBoxColumn624.Width = 50
        Me.DataGridViewTextBoxColumn3009.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn3009.Name = "DataGridViewTextBoxColumn3009"
        Me.DataGridViewTextBoxColumn3010.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn3010.Name = "DataGridViewTextBoxColumn3010"
        Me.DataGridViewTextBoxColumn3011.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn3011.Name = "DataGridViewTextBoxColumn3011"
        Me.DataGridViewTextBoxColumn3012.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn3012.Name = "DataGridViewTextBoxColumn3012"
        Me.DataGridViewCheckBoxColumn625.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn625.Name = "DataGridViewCheckBoxColumn625"
        Me.DataGridViewTextBoxColumn3013.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn3013.Name = "DataGridViewTextBoxColumn3013"
        Me.DataGridViewTextBoxColumn3013.Width = 250
        Me.DataGridViewTextBoxColumn3014.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn3014.Name = "DataGridViewTextBoxColumn3014"
        Me.DataGridViewTextBoxColumn3014.Width = 150
        Me.DataGridViewTextBoxColumn3015.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn3015.Name = "DataGridViewTextBoxColumn3015"
        Me.DataGridViewTextBoxColumn3015.Width = 150
        Me.DataGridViewTextBoxColumn3016.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn3016.Name = "DataGridViewTextBoxColumn3016"
        Me.DataGridViewTextBoxColumn3016.Width = 50
        Me.DataGridViewTextBoxColumn3017.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn3017.Name = "DataGridViewTextBoxColumn3017"
        Me.DataGridViewTextBoxColumn3017.Width = 50
        Me.DataGridViewTextBoxColumn3018.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn3018.Name = "DataGridViewTextBoxColumn3018"
        Me.DataGridViewTextBoxColumn3018.Width = 50
        Me.DataGridViewCheckBoxColumn626.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn626.Name = "DataGridViewCheckBoxColumn626"
        Me.DataGridViewCheckBoxColumn626.Width = 50
        Me.DataGridViewTextBoxColumn3019.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn3019.Name = "DataGridViewTextBoxColumn3019"
        Me.DataGridViewTextBoxColumn3020.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn3020.Name = "DataGridViewTextBoxColumn3020"
        Me.DataGridViewTextBoxColumn3021.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn3021.Name = "DataGridViewTextBoxColumn3021"
        Me.DataGridViewTextBoxColumn3022.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn3022.Name = "DataGridViewTextBoxColumn3022"
        Me.DataGridViewCheckBoxColumn627.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn627.Name = "DataGridViewCheckBoxColumn627"
        Me.DataGridViewTextBoxColumn3023.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn3023.Name = "DataGridViewTextBoxColumn3023"
        Me.DataGridViewTextBoxColumn3023.Width = 250
        Me.DataGridViewTextBoxColumn3024.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn3024.Name = "DataGridViewTextBoxColumn3024"
        Me.DataGridViewTextBoxColumn3024.Width = 150
        Me.DataGridViewTextBoxColumn3025.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn3025.Name = "DataGridViewTextBoxColumn3025"
        Me.DataGridViewTextBoxColumn3025.Width = 150
        Me.DataGridViewTextBoxColumn3026.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn3026.Name = "DataGridViewTextBoxColumn3026"
        Me.DataGridViewTextBoxColumn3026.Width = 50
        Me.DataGridViewTextBoxColumn3027.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn3027.Name = "DataGridViewTextBoxColumn3027"
        Me.DataGridViewTextBoxColumn3027.Width = 50
        Me.DataGridViewTextBoxColumn3028.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn3028.Name = "DataGridViewTextBoxColumn3028"
        Me.DataGridViewTextBoxColumn3028.Width = 50
        Me.DataGridViewCheckBoxColumn628.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn628.Name = "DataGridViewCheckBoxColumn628"
        Me.DataGridViewCheckBoxColumn628.Width = 50
        Me.DataGridViewTextBoxColumn3029.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn3029.Name = "DataGridViewTextBoxColumn3029"
        Me.DataGridViewTextBoxColumn3030.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn3030.Name = "DataGridViewTextBoxColumn3030"
        Me.DataGridViewTextBoxColumn3031.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn3031.Name = "DataGridViewTextBoxColumn3031"
        Me.DataGridViewTextBoxColumn3032.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn3032.Name = "DataGridViewTextBoxColumn3032"
        Me.DataGridViewCheckBoxColumn629.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn629.Name = "DataGridViewCheckBoxColumn629"
        Me.DataGridViewTextBoxColumn3033.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn3033.Name = "DataGridViewTextBoxColumn3033"
        Me.DataGridViewTextBoxColumn3033.Width = 250
        Me.DataGridViewTextBoxColumn3034.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn3034.Name = "DataGridViewTextBoxColumn3034"
        Me.DataGridViewTextBoxColumn3034.Width = 150
        Me.DataGridViewTextBoxColumn3035.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn3035.Name = "DataGridViewTextBoxColumn3035"
        Me.DataGridViewTextBoxColumn3035.Width = 150
        Me.DataGridViewTextBoxColumn3036.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn3036.Name = "DataGridViewTextBoxColumn3036"
        Me.DataGridViewTextBoxColumn3036.Width = 50
        Me.DataGridViewTextBoxColumn3037.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn3037.Name = "DataGridViewTextBoxColumn3037"
        Me.DataGridViewTextBoxColumn3037.Width = 50
        Me.DataGridViewTextBoxColumn3038.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn3038.Name = "DataGridViewTextBoxColumn3038"
        Me.DataGridViewTextBoxColumn3038.Width = 50
        Me.DataGridViewCheckBoxColumn630.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn630.Name = "DataGridViewCheckBoxColumn630"
        Me.DataGridViewCheckBoxColumn630.Width = 50
        Me.DataGridViewTextBoxColumn3039.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn3039.Name = "DataGridViewTextBoxColumn3039"
        Me.DataGridViewTextBoxColumn3040.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn3040.Name = "DataGridViewTextBoxColumn3040"
        Me.DataGridViewTextBoxColumn3041.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn3041.Name = "DataGridViewTextBoxColumn3041"
        Me.DataGridViewTextBoxColumn3042.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn3042.Name = "DataGridViewTextBoxColumn3042"
        Me.DataGridViewCheckBoxColumn631.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn631.Name = "DataGridViewCheckBoxColumn631"
        Me.DataGridViewTextBoxColumn3043.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn3043.Name = "DataGridViewTextBoxColumn3043"
        Me.DataGridViewTextBoxColumn3043.Width = 250
        Me.DataGridViewTextBoxColumn3044.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn3044.Name = "DataGridViewTextBoxColumn3044"
        Me.DataGridViewTextBoxColumn3044.Width = 150
        Me.DataGridViewTextBoxColumn3045.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn3045.Name = "DataGridViewTextBoxColumn3045"
        Me.DataGridViewTextBoxColumn3045.Width = 150
        Me.DataGridViewTextBoxColumn3046.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn3046.Name = "DataGridViewTextBoxColumn3046"
        Me.DataGridViewTextBoxColumn3046.Width = 50
        Me.DataGridViewTextBoxColumn3047.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn3047.Name = "DataGridViewTextBoxColumn3047"
        Me.DataGridViewTextBoxColumn3047.Width = 50
        Me.DataGridViewTextBoxColumn3048.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn3048.Name = "DataGridViewTextBoxColumn3048"
        Me.DataGridViewTextBoxColumn3048.Width = 50
        Me.DataGridViewCheckBoxColumn632.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn632.Name = "DataGridViewCheckBoxColumn632"
        Me.DataGridViewCheckBoxColumn632.Width = 50
        Me.DataGridViewTextBoxColumn3049.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn3049.Name = "DataGridViewTextBoxColumn3049"
        Me.DataGridViewTextBoxColumn3050.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn3050.Name = "DataGridViewTextBoxColumn3050"
        Me.DataGridViewTextBoxColumn3051.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn3051.Name = "DataGridViewTextBoxColumn3051"
        Me.DataGridViewTextBoxColumn3052.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn3052.Name = "DataGridViewTextBoxColumn3052"
        Me.DataGridViewCheckBoxColumn633.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn633.Name = "DataGridViewCheckBoxColumn633"
        Me.DataGridViewTextBoxColumn3053.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn3053.Name = "DataGridViewTextBoxColumn3053"
        Me.DataGridViewTextBoxColumn3053.Width = 250
        Me.DataGridViewTextBoxColumn3054.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn3054.Name = "DataGridViewTextBoxColumn3054"
        Me.DataGridViewTextBoxColumn3054.Width = 150
        Me.DataGridViewTextBoxColumn3055.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn3055.Name = "DataGridViewTextBoxColumn3055"
        Me.DataGridViewTextBoxColumn3055.Width = 150
        Me.DataGridViewTextBoxColumn3056.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn3056.Name = "DataGridViewTextBoxColumn3056"
        Me.DataGridViewTextBoxColumn3056.Width = 50
        Me.DataGridViewTextBoxColumn3057.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn3057.Name = "DataGridViewTextBoxColumn3057"
        Me.DataGridViewTextBoxColumn3057.Width = 50
        Me.DataGridViewTextBoxColumn3058.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn3058.Name = "DataGridViewTextBoxColumn3058"
        Me.DataGridViewTextBoxColumn3058.Width = 50
        Me.DataGridViewCheckBoxColumn634.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn634.Name = "DataGridViewCheckBoxColumn634"
        Me.DataGridViewCheckBoxColumn634.Width = 50
        Me.DataGridViewTextBoxColumn3059.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn3059.Name = "DataGridViewTextBoxColumn3059"
        Me.DataGridViewTextBoxColumn3060.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn3060.Name = "DataGridViewTextBoxColumn3060"
        Me.DataGridViewTextBoxColumn3061.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn3061.Name = "DataGridViewTextBoxColumn3061"
        Me.DataGridViewTextBoxColumn3062.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn3062.Name = "DataGridViewTextBoxColumn3062"
        Me.DataGridViewCheckBoxColumn635.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn635.Name = "DataGridViewCheckBoxColumn635"
        Me.DataGridViewTextBoxColumn3063.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn3063.Name = "DataGridViewTextBoxColumn3063"
        Me.DataGridViewTextBoxColumn3063.Width = 250
        Me.DataGridViewTextBoxColumn3064.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn3064.Name = "DataGridViewTextBoxColumn3064"
        Me.DataGridViewTextBoxColumn3064.Width = 150
        Me.DataGridViewTextBoxColumn3065.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn3065.Name = "DataGridViewTextBoxColumn3065"
        Me.DataGridViewTextBoxColumn3065.Width = 150
        Me.DataGridViewTextBoxColumn3066.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn3066.Name = "DataGridViewTextBoxColumn3066"
        Me.DataGridViewTextBoxColumn3066.Width = 50
        Me.DataGridViewTextBoxColumn3067.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn3067.Name = "DataGridViewTextBoxColumn3067"
        Me.DataGridViewTextBoxColumn3067.Width = 50
        Me.DataGridViewTextBoxColumn3068.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn3068.Name = "DataGridViewTextBoxColumn3068"
        Me.DataGridViewTextBoxColumn3068.Width = 50
        Me.DataGridViewCheckBoxColumn636.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn636.Name = "DataGridViewCheckBoxColumn636"
        Me.DataGridViewCheckBoxColumn636.Width = 50
        Me.DataGridViewTextBoxColumn3069.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn3069.Name = "DataGridViewTextBoxColumn3069"
        Me.DataGridViewTextBoxColumn3070.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn3070.Name = "DataGridViewTextBoxColumn3070"
        Me.DataGridViewTextBoxColumn3071.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn3071.Name = "DataGridViewTextBoxColumn3071"
        Me.DataGridViewTextBoxColumn3072.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn3072.Name = "DataGridViewTextBoxColumn3072"
        Me.DataGridViewCheckBoxColumn637.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn637.Name = "DataGridViewCheckBoxColumn637"
        Me.DataGridViewTextBoxColumn3073.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn3073.Name = "DataGridViewTextBoxColumn3073"
        Me.DataGridViewTextBoxColumn3073.Width = 250
        Me.DataGridViewTextBoxColumn3074.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn3074.Name = "DataGridViewTextBoxColumn3074"
        Me.DataGridViewTextBoxColumn3074.Width = 150
        Me.DataGridViewTextBoxColumn3075.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn3075.Name = "DataGridViewTextBoxColumn3075"
        Me.DataGridViewTextBoxColumn3075.Width = 150
        Me.DataGridViewTextBoxColumn3076.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn3076.Name = "DataGridViewTextBoxColumn3076"
        Me.DataGridViewTextBoxColumn3076.Width = 50
        Me.DataGridViewTextBoxColumn3077.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn3077.Name = "DataGridViewTextBoxColumn3077"
        Me.DataGridViewTextBoxColumn3077.Width = 50
        Me.DataGridViewTextBoxColumn3078.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn3078.Name = "DataGridViewTextBoxColumn3078"
        Me.DataGridViewTextBoxColumn3078.Width = 50
        Me.DataGridViewCheckBoxColumn638.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn638.Name = "DataGridViewCheckBoxColumn638"
        Me.DataGridViewCheckBoxColumn638.Width = 50
        Me.DataGridViewTextBoxColumn3079.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn3079.Name = "DataGridViewTextBoxColumn3079"
        Me.DataGridViewTextBoxColumn3080.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn3080.Name = "DataGridViewTextBoxColumn3080"
        Me.DataGridViewTextBoxColumn3081.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn3081.Name = "DataGridViewTextBoxColumn3081"
        Me.DataGridViewTextBoxColumn3082.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn3082.Name = "DataGridViewTextBoxColumn3082"
        Me.DataGridViewCheckBoxColumn639.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn639.Name = "DataGridViewCheckBoxColumn639"
        Me.DataGridViewTextBoxColumn3083.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn3083.Name = "DataGridViewTextBoxColumn3083"
        Me.DataGridViewTextBoxColumn3083.Width = 250
        Me.DataGridViewTextBoxColumn3084.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn3084.Name = "DataGridViewTextBoxColumn3084"
        Me.DataGridViewTextBoxColumn3084.Width = 150
        Me.DataGridViewTextBoxColumn3085.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn3085.Name = "DataGridViewTextBoxColumn3085"
        Me.DataGridViewTextBoxColumn3085.Width = 150
        Me.DataGridViewTextBoxColumn3086.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn3086.Name = "DataGridViewTextBoxColumn3086"
        Me.DataGridViewTextBoxColumn3086.Width = 50
        Me.DataGridViewTextBoxColumn3087.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn3087.Name = "DataGridViewTextBoxColumn3087"
        Me.DataGridViewTextBoxColumn3087.Width = 50
        Me.DataGridViewTextBoxColumn3088.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn3088.Name = "DataGridViewTextBoxColumn3088"
        Me.DataGridViewTextBoxColumn3088.Width = 50
        Me.DataGridViewCheckBoxColumn640.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn640.Name = "DataGridViewCheckBoxColumn640"
        Me.DataGridViewCheckBoxColumn640.Width = 50
        Me.DataGridViewTextBoxColumn3089.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn3089.Name = "DataGridViewTextBoxColumn3089"
        Me.DataGridViewTextBoxColumn3090.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn3090.Name = "DataGridViewTextBoxColumn3090"
        Me.DataGridViewTextBoxColumn3091.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn3091.Name = "DataGridViewTextBoxColumn3091"
        Me.DataGridViewTextBoxColumn3092.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn3092.Name = "DataGridViewTextBoxColumn3092"
        Me.DataGridViewCheckBoxColumn641.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn641.Name = "DataGridViewCheckBoxColumn641"
        Me.DataGridViewTextBoxColumn3093.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn3093.Name = "DataGridViewTextBoxColumn3093"
        Me.DataGridViewTextBoxColumn3093.Width = 250
        Me.DataGridViewTextBoxColumn3094.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn3094.Name = "DataGridViewTextBoxColumn3094"
        Me.DataGridViewTextBoxColumn3094.Width = 150
        Me.DataGridViewTextBoxColumn3095.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn3095.Name = "DataGridViewTextBoxColumn3095"
        Me.DataGridViewTextBoxColumn3095.Width = 150
        Me.DataGridViewTextBoxColumn3096.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn3096.Name = "DataGridViewTextBoxColumn3096"
        Me.DataGridViewTextBoxColumn3096.Width = 50
        Me.DataGridViewTextBoxColumn3097.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn3097.Name = "DataGridViewTextBoxColumn3097"
        Me.DataGridViewTextBoxColumn3097.Width = 50
        Me.DataGridViewTextBoxColumn3098.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn3098.Name = "DataGridViewTextBoxColumn3098"
        Me.DataGridViewTextBoxColumn3098.Width = 50
        Me.DataGridViewCheckBoxColumn642.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn642.Name = "DataGridViewCheckBoxColumn642"
        Me.DataGridViewCheckBoxColumn642.Width = 50
        Me.DataGridViewTextBoxColumn3099.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn3099.Name = "DataGridViewTextBoxColumn3099"
        Me.DataGridViewTextBoxColumn3100.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn3100.Name = "DataGridViewTextBoxColumn3100"
        Me.DataGridViewTextBoxColumn3101.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn3101.Name = "DataGridViewTextBoxColumn3101"
        Me.DataGridViewTextBoxColumn3102.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn3102.Name = "DataGridViewTextBoxColumn3102"
        Me.DataGridViewCheckBoxColumn643.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn643.Name = "DataGridViewCheckBoxColumn643"
        Me.DataGridViewTextBoxColumn3103.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn3103.Name = "DataGridViewTextBoxColumn3103"
        Me.DataGridViewTextBoxColumn3103.Width = 250
        Me.DataGridViewTextBoxColumn3104.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn3104.Name = "DataGridViewTextBoxColumn3104"
        Me.DataGridViewTextBoxColumn3104.Width = 150
        Me.DataGridViewTextBoxColumn3105.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn3105.Name = "DataGridViewTextBoxColumn3105"
        Me.DataGridViewTextBoxColumn3105.Width = 150
        Me.DataGridViewTextBoxColumn3106.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn3106.Name = "DataGridViewTextBoxColumn3106"
        Me.DataGridViewTextBoxColumn3106.Width = 50
        Me.DataGridViewTextBoxColumn3107.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn3107.Name = "DataGridViewTextBoxColumn3107"
        Me.DataGridViewTextBoxColumn3107.Width = 50
        Me.DataGridViewTextBoxColumn3108.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn3108.Name = "DataGridViewTextBoxColumn3108"
        Me.DataGridViewTextBoxColumn3108.Width = 50
        Me.DataGridViewCheckBoxColumn644.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn644.Name = "DataGridViewCheckBoxColumn644"
        Me.DataGridViewCheckBoxColumn644.Width = 50
        Me.DataGridViewTextBoxColumn3109.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn3109.Name = "DataGridViewTextBoxColumn3109"
        Me.DataGridViewTextBoxColumn3110.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn3110.Name = "DataGridViewTextBoxColumn3110"
        Me.DataGridViewTextBoxColumn3111.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn3111.Name = "DataGridViewTextBoxColumn3111"
        Me.DataGridViewTextBoxColumn3112.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn3112.Name = "DataGridViewTextBoxColumn3112"
        Me.DataGridViewCheckBoxColumn645.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn645.Name = "DataGridViewCheckBoxColumn645"
        Me.DataGridViewTextBoxColumn3113.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn3113.Name = "DataGridViewTextBoxColumn3113"
        Me.DataGridViewTextBoxColumn3113.Width = 250
        Me.DataGridViewTextBoxColumn3114.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn3114.Name = "DataGridViewTextBoxColumn3114"
        Me.DataGridViewTextBoxColumn3114.Width = 150
        Me.DataGridViewTextBoxColumn3115.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn3115.Name = "DataGridViewTextBoxColumn3115"
        Me.DataGridViewTextBoxColumn3115.Width = 150
        Me.DataGridViewTextBoxColumn3116.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn3116.Name = "DataGridViewTextBoxColumn3116"
        Me.DataGridViewTextBoxColumn3116.Width = 50
        Me.DataGridViewTextBoxColumn3117.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn3117.Name = "DataGridViewTextBoxColumn3117"
        Me.DataGridViewTextBoxColumn3117.Width = 50
        Me.DataGridViewTextBoxColumn3118.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn3118.Name = "DataGridViewTextBoxColumn3118"
        Me.DataGridViewTextBoxColumn3118.Width = 50
        Me.DataGridViewCheckBoxColumn646.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn646.Name = "DataGridViewCheckBoxColumn646"
        Me.DataGridViewCheckBoxColumn646.Width = 50
        Me.DataGridViewTextBoxColumn3119.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn3119.Name = "DataGridViewTextBoxColumn3119"
        Me.DataGridViewTextBoxColumn3120.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn3120.Name = "DataGridViewTextBoxColumn3120"
        Me.DataGridViewTextBoxColumn3121.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn3121.Name = "DataGridViewTextBoxColumn3121"
        Me.DataGridViewTextBoxColumn3122.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn3122.Name = "DataGridViewTextBoxColumn3122"
        Me.DataGridViewCheckBoxColumn647.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn647.Name = "DataGridViewCheckBoxColumn647"
        Me.DataGridViewTextBoxColumn3123.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn3123.Name = "DataGridViewTextBoxColumn3123"
        Me.DataGridViewTextBoxColumn3123.Width = 250
        Me.DataGridViewTextBoxColumn3124.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn3124.Name = "DataGridViewTextBoxColumn3124"
        Me.DataGridViewTextBoxColumn3124.Width = 150
        Me.DataGridViewTextBoxColumn3125.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn3125.Name = "DataGridViewTextBoxColumn3125"
        Me.DataGridViewTextBoxColumn3125.Width = 150
        Me.DataGridViewTextBoxColumn3126.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn3126.Name = "DataGridViewTextBoxColumn3126"
        Me.DataGridViewTextBoxColumn3126.Width = 50
        Me.DataGridViewTextBoxColumn3127.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn3127.Name = "DataGridViewTextBoxColumn3127"
        Me.DataGridViewTextBoxColumn3127.Width = 50
        Me.DataGridViewTextBoxColumn3128.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn3128.Name = "DataGridViewTextBoxColumn3128"
        Me.DataGridViewTextBoxColumn3128.Width = 50
        Me.DataGridViewCheckBoxColumn648.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn648.Name = "DataGridViewCheckBoxColumn648"
        Me.DataGridViewCheckBoxColumn648.Width = 50
        Me.DataGridViewTextBoxColumn3129.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn3129.Name = "DataGridViewTextBoxColumn3129"
        Me.DataGridViewTextBoxColumn3130.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn3130.Name = "DataGridViewTextBoxColumn3130"
        Me.DataGridViewTextBoxColumn3131.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn3131.Name = "DataGridViewTextBoxColumn3131"
        Me.DataGridViewTextBoxColumn3132.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn3132.Name = "DataGridViewTextBoxColumn3132"
        Me.DataGridViewCheckBoxColumn649.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn649.Name = "DataGridViewCheckBoxColumn649"
        Me.ComputerDataGrid1.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        Me.ComputerDataGrid1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.ComputerDataGrid1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.ComputerDataGrid1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ComputerDataGrid1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.ComputerDataGrid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ComputerDataGrid1.ContextMenuStrip = Me.Computers
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ComputerDataGrid1.DefaultCellStyle = DataGridViewCellStyle3
        Me.ComputerDataGrid1.Location = New System.Drawing.Point(3, 3)
        Me.ComputerDataGrid1.MultiSelect = False
        Me.ComputerDataGrid1.Name = "ComputerDataGrid1"
        Me.ComputerDataGrid1.ReadOnly = True
        Me.ComputerDataGrid1.RowHeadersVisible = False
        Me.ComputerDataGrid1.RowHeadersWidth = 20
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.SkyBlue
        Me.ComputerDataGrid1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.ComputerDataGrid1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ComputerDataGrid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ComputerDataGrid1.Size = New System.Drawing.Size(1218, 484)
        Me.ComputerDataGrid1.TabIndex = 0
        Me.SoftwareDataGrid2.AllowUserToAddRows = False
        Me.SoftwareDataGrid2.AllowUserToDeleteRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        Me.SoftwareDataGrid2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.SoftwareDataGrid2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.SoftwareDataGrid2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SoftwareDataGrid2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.SoftwareDataGrid2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SoftwareDataGrid2.DefaultCellStyle = DataGridViewCellStyle7
        Me.SoftwareDataGrid2.Location = New System.Drawing.Point(244, 3)
        Me.SoftwareDataGrid2.MultiSelect = False
        Me.SoftwareDataGrid2.Name = "SoftwareDataGrid2"
        Me.SoftwareDataGrid2.ReadOnly = True
        Me.SoftwareDataGrid2.RowHeadersVisible = False
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.SkyBlue
        Me.SoftwareDataGrid2.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.SoftwareDataGrid2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SoftwareDataGrid2.Size = New System.Drawing.Size(977, 618)
        Me.SoftwareDataGrid2.TabIndex = 0
        Me.ReportPCDataGrid1.AllowUserToAddRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        Me.ReportPCDataGrid1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.ReportPCDataGrid1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.ReportPCDataGrid1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
    End Sub
End Class
