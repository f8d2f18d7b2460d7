' TEMPORARY: empty shells so the build runs while the real parts are written. Each helper
' deletes its own block when its real code lands; this file goes when it is empty.

