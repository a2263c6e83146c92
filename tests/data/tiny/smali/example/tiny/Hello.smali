.class public Lexample/tiny/Hello;
.super Ljava/lang/Object;

.method public static greeting()Ljava/lang/String;
    .registers 1
    const-string v0, "Hello"
    return-object v0
.end method
