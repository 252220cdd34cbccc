def HelloWorld():
    return "Bienvenue dans le monde de Python !"
