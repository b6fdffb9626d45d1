net use H: \\SRV1\Home\jsmith /persistent:no
